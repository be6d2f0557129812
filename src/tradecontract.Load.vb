' Fills this form's two list boxes: the first from the saved inventory in application settings,
' the second from a fixed set of boolean flags. On load the form empties the second list, rebuilds
' the first through loadinv, starts Timer1 and hides the case-and-key panel on the default Form1
' instance. loadinv rebuilds the first list from scratch on every call and leaves its last entry
' selected. truestatements only ever adds to the second list, adding the fixed string for each
' flag that is True and not yet listed, so it can run repeatedly without creating duplicates.
' Entries leave the second list only through the Clear in the Load handler.
Partial Public Class tradecontract
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the flags in a fixed order, plain packages first and then the stattrak variants, so
    ''' new entries land in the list in that order after any already present. A flag that later
    ''' turns False does not remove its entry.
    ''' </summary>
    Public Sub truestatements()
        ' Every block follows this pattern: the empty Then branch skips a string already in the
        ' list, and the Else adds it only when its flag is True. Items.Contains compares whole
        ' strings with Equals, so the literal tested and the literal added must stay identical, or
        ' each call would add another copy.
        If tradeListBox2.Items.Contains("cache_") Then
        Else
            If package_cache = True Then
                tradeListBox2.Items.Add("cache_")
            End If
        End If
        If tradeListBox2.Items.Contains("cobblestone_") Then
        Else
            If package_cobble = True Then
                tradeListBox2.Items.Add("cobblestone_")
            End If
        End If
        If tradeListBox2.Items.Contains("dust2_") Then
        Else
            If package_dust2 = True Then
                tradeListBox2.Items.Add("dust2_")
            End If
        End If
        If tradeListBox2.Items.Contains("inferno_") Then
        Else
            If package_inferno = True Then
                tradeListBox2.Items.Add("inferno_")
            End If
        End If
        If tradeListBox2.Items.Contains("mirage_") Then
        Else
            If package_mirage = True Then
                tradeListBox2.Items.Add("mirage_")
            End If
        End If
        If tradeListBox2.Items.Contains("overpass_") Then
        Else
            If package_overpass = True Then
                tradeListBox2.Items.Add("overpass_")
            End If
        End If
        If tradeListBox2.Items.Contains("train_") Then
        Else
            If package_train = True Then
                tradeListBox2.Items.Add("train_")
            End If
        End If
        If tradeListBox2.Items.Contains("shadow_") Then
        Else
            If shadow = True Then
                tradeListBox2.Items.Add("shadow_")
            End If
        End If
        ' Matching is exact, not by prefix: with "wepcase" already listed, "wepcase2_" and
        ' "wepcase3_" are still added when their own flags are True.
        If tradeListBox2.Items.Contains("wepcase") Then
        Else
            If wepcase1 = True Then
                tradeListBox2.Items.Add("wepcase")
            End If
        End If
        If tradeListBox2.Items.Contains("wepcase2_") Then
        Else
            If wepcase2 = True Then
                tradeListBox2.Items.Add("wepcase2_")
            End If
        End If
        If tradeListBox2.Items.Contains("wepcase3_") Then
        Else
            If wepcase3 = True Then
                tradeListBox2.Items.Add("wepcase3_")
            End If
        End If
        If tradeListBox2.Items.Contains("esports2013_") Then
        Else
            If esports2013 = True Then
                tradeListBox2.Items.Add("esports2013_")
            End If
        End If
        If tradeListBox2.Items.Contains("esportswinter") Then
        Else
            If esportswinter = True Then
                tradeListBox2.Items.Add("esportswinter")
            End If
        End If
        If tradeListBox2.Items.Contains("esports2014_0") Then
        Else
            If esports2014 = True Then
                tradeListBox2.Items.Add("esports2014_0")
            End If
        End If
        If tradeListBox2.Items.Contains("huntsman_0") Then
        Else
            If huntsman = True Then
                tradeListBox2.Items.Add("huntsman_0")
            End If
        End If
        If tradeListBox2.Items.Contains("bravo_") Then
        Else
            If bravo = True Then
                tradeListBox2.Items.Add("bravo_")
            End If
        End If
        If tradeListBox2.Items.Contains("breakout_") Then
        Else
            If breakout = True Then
                tradeListBox2.Items.Add("breakout_")
            End If
        End If
        If tradeListBox2.Items.Contains("phoenix_0") Then
        Else
            If phoenix = True Then
                tradeListBox2.Items.Add("phoenix_0")
            End If
        End If
        ' The added text need not match the flag name: vanguard adds "van_", and further down
        ' winoff adds "winteroffensive_" while stattrakwinoff adds "stattrakwinoff_". Code that
        ' matches on list entries has to use these literals, not the flag names.
        If tradeListBox2.Items.Contains("van_") Then
        Else
            If vanguard = True Then
                tradeListBox2.Items.Add("van_")
            End If
        End If
        If tradeListBox2.Items.Contains("chroma_") Then
        Else
            If chroma = True Then
                tradeListBox2.Items.Add("chroma_")
            End If
        End If
        If tradeListBox2.Items.Contains("winteroffensive_") Then
        Else
            If winoff = True Then
                tradeListBox2.Items.Add("winteroffensive_")
            End If
        End If
        If tradeListBox2.Items.Contains("chroma2_") Then
        Else
            If chroma2 = True Then
                tradeListBox2.Items.Add("chroma2_")
            End If
        End If
        If tradeListBox2.Items.Contains("falchion_") Then
        Else
            If falchion = True Then
                tradeListBox2.Items.Add("falchion_")
            End If
        End If
        ' From here each block mirrors one of the blocks above with a stattrak flag and string.
        ' The two are independent, so a package can be listed without its stattrak counterpart, or
        ' the reverse.
        If tradeListBox2.Items.Contains("stattrak_cache_") Then
        Else
            If stattrakpackage_cache = True Then
                tradeListBox2.Items.Add("stattrak_cache_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrak_cobblestone_") Then
        Else
            If stattrakpackage_cobble = True Then
                tradeListBox2.Items.Add("stattrak_cobblestone_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrak_dust2_") Then
        Else
            If stattrakpackage_dust2 = True Then
                tradeListBox2.Items.Add("stattrak_dust2_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrak_inferno_") Then
        Else
            If stattrakpackage_inferno = True Then
                tradeListBox2.Items.Add("stattrak_inferno_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrak_mirage_") Then
        Else
            If stattrakpackage_mirage = True Then
                tradeListBox2.Items.Add("stattrak_mirage_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrak_overpass_") Then
        Else
            If stattrakpackage_overpass = True Then
                tradeListBox2.Items.Add("stattrak_overpass_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrak_train_") Then
        Else
            If stattrakpackage_train = True Then
                tradeListBox2.Items.Add("stattrak_train_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrak_shadow_") Then
        Else
            If stattrakshadow = True Then
                tradeListBox2.Items.Add("stattrak_shadow_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakwepcase") Then
        Else
            If stattrakwepcase1 = True Then
                tradeListBox2.Items.Add("stattrakwepcase")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakwepcase2_") Then
        Else
            If stattrakwepcase2 = True Then
                tradeListBox2.Items.Add("stattrakwepcase2_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakwepcase3_") Then
        Else
            If stattrakwepcase3 = True Then
                tradeListBox2.Items.Add("stattrakwepcase3_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakesports2013_") Then
        Else
            If stattrakesports2013 = True Then
                tradeListBox2.Items.Add("stattrakesports2013_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakesportswinter_") Then
        Else
            If stattrakesportswinter = True Then
                tradeListBox2.Items.Add("stattrakesportswinter_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakesports2014_") Then
        Else
            If stattrakesports2014 = True Then
                tradeListBox2.Items.Add("stattrakesports2014_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakhuntsman_") Then
        Else
            If stattrakhuntsman = True Then
                tradeListBox2.Items.Add("stattrakhuntsman_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakbravo_") Then
        Else
            If stattrakbravo = True Then
                tradeListBox2.Items.Add("stattrakbravo_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakbreakout_") Then
        Else
            If stattrakbreakout = True Then
                tradeListBox2.Items.Add("stattrakbreakout_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakphoenix_") Then
        Else
            If stattrakphoenix = True Then
                tradeListBox2.Items.Add("stattrakphoenix_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakvan_") Then
        Else
            If stattrakvanguard = True Then
                tradeListBox2.Items.Add("stattrakvan_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakchroma_") Then
        Else
            If stattrakchroma = True Then
                tradeListBox2.Items.Add("stattrakchroma_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakwinoff_") Then
        Else
            If stattrakwinoff = True Then
                tradeListBox2.Items.Add("stattrakwinoff_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakchroma2_") Then
        Else
            If stattrakchroma2 = True Then
                tradeListBox2.Items.Add("stattrakchroma2_")
            End If
        End If
        If tradeListBox2.Items.Contains("stattrakfalchion_") Then
        Else
            If stattrakfalchion = True Then
                ' After this last check, each True flag has one entry in the list, provided the
                ' list held no duplicate of that string beforehand.
                tradeListBox2.Items.Add("stattrakfalchion_")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds tradeListBox1 from My.Settings.inventory in the collection's order, then moves the
    ''' selection to the last item.
    ''' </summary>
    Public Sub loadinv()
        ' Clearing first keeps repeated calls from appending the inventory twice. It also resets
        ' SelectedIndex to -1, which the stepping loop below starts from.
        tradeListBox1.Items.Clear()

        Dim i = 0

        ' For Each over a Nothing collection throws NullReferenceException, so the inventory
        ' setting must hold a collection, though it may be empty.
        For Each u As String In My.Settings.inventory

            tradeListBox1.Items.Add(u)
            ' i ends as the number of items added.
            i = i + 1
        Next
        ' The To bound is read once on entry, so resetting i inside the loop does not shorten it.
        ' With three items, SelectedIndex goes -1, 0, 1, 2 and ends on the last item. With none,
        ' the body never runs and nothing is selected.
        For r = 1 To i
            ' Each step changes the selection, so any SelectedIndexChanged handler on this list
            ' box runs once per item, not just for the final one.
            tradeListBox1.SelectedIndex += 1
            ' After the loop, i is 0 whenever the inventory was non-empty, and it is not read
            ' again.
            i = 0

        Next

    End Sub
    Private Sub tradecontract_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Emptied on each load so flag entries from an earlier showing of this form do not remain.
        ' Because truestatements only adds, this is the one place its entries are removed.
        tradeListBox2.Items.Clear()
        loadinv()
        ' Enabled only after both lists are set up, so the first tick already sees the rebuilt
        ' inventory and the emptied second list.
        Timer1.Enabled = True
        ' Form1 here is the VB default instance, so the panel hidden is the one on that shared
        ' instance, not on a new Form1.
        Form1.caseandkeypanel.Visible = False
    End Sub

End Class
