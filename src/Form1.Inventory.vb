' Animates a horizontal reel that slows down and stops at a random distance to reveal loot, then
' builds and sells an inventory shown as a grid of picture tiles. ListBox1 adds one tile each time
' its selection changes, using layout counters that Button19_Click and the reset setting move back
' to the origin. Clicking a tile first works out an offline price, then getmarketprice asks the
' market for a live one. The two share gunname, gunprice and finalprice, so gunprice must be set
' before that call. A confirmed sale updates the saved balance, statements and inventory, and
' removes the matching list entry and tile.
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json.Linq

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Holds either the market's price text with "$" removed or the numeric offline gunprice;
    ''' pic_Click converts both forms to Double.
    ''' </summary>
    Dim finalprice As Object


    ''' <summary>
    ''' Each tick scrolls Panel1 30 pixels further; reading AutoScrollPosition back gives a negative
    ''' X, which the thresholds below compare against.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The stop point is drawn anew on every tick, somewhere from 7380 to 7469 pixels.
        Dim Rndpanel As Integer = RND.Next(7380, 7470)
        Panel1.AutoScrollPosition = New Point(posX, 0)

        posX += 30

        ' The checks run in order and later ones overwrite the interval, so past -6700 all four
        ' match and the tick slows to 150 ms; reordering them would undo the slowdown.
        If Panel1.AutoScrollPosition.X <= -4000 Then
            Timer1.Interval = 25
        End If

        If Panel1.AutoScrollPosition.X <= -5000 Then
            Timer1.Interval = 30
        End If

        If Panel1.AutoScrollPosition.X <= -6200 Then
            Timer1.Interval = 50
        End If
        If Panel1.AutoScrollPosition.X <= -6700 Then
            Timer1.Interval = 150
        End If

        If Panel1.AutoScrollPosition.X <= -(Rndpanel) Then
            Timer1.Enabled = False
            counter = 0
            ' Setting the interval back to 1 and posX to 0 readies the reel for the next spin.
            Timer1.Interval = 1
            posX = 0
            Button1.Enabled = True
            Label3.Visible = False
            Button19.Visible = True
            PictureBox88.Enabled = True
            PictureBox76.Enabled = True
            Button2.Enabled = True
            lootpanel.Visible = True
            lootpreview.Visible = False
            lootsound()
        End If
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        buttonclicksound()
        Panel1.AutoScrollPosition = New Point(0, 0)
        Panel3.Visible = False
        Button19.Visible = False
        whatigot.BackgroundImage = Nothing
        lootpanel.Visible = False

        If caseselected = True Then
            lootpreview.Visible = True
        ElseIf caseselected = False Then
            inventorypanel.Controls.Clear()
            clearkeyandcase()
            clearpreview()
            ' Resetting the layout counters before loadinv lets tiles added by
            ' ListBox1_SelectedIndexChanged start again at the top-left of the emptied panel.
            startlocationx = 0
            startlocationy = 0
            inventorynewline = 0
            loadinv()
            unlockingpanel.Visible = False
            Timer2.Enabled = True
            ComboBox1.SelectedItem = "Guns"
        End If
    End Sub

    Sub getmarketprice()
        ' Escaping turns spaces and other reserved characters into percent codes, such as a space
        ' into %20, so the name fits in the query string.
        marketname = Uri.EscapeDataString(gunname)
        Dim objResponse As HttpWebResponse = Nothing

        Cursor.Current = Cursors.WaitCursor

        Try
            Dim objRequest As HttpWebRequest = WebRequest.Create(My.Settings.marketaddress & "/market/priceoverview/?currency=1&appid=730&market_hash_name=" & marketname)
            objResponse = objRequest.GetResponse()

            Dim reader As StreamReader = New StreamReader(objResponse.GetResponseStream)
            Dim response As String = reader.ReadToEnd()
            Dim jObject As JObject = JObject.Parse(response)

            ' The live price is used only when success reads "True" and the object has more than
            ' three properties. Every other answer, and any WebException, falls back to gunprice;
            ' other exceptions pass to the caller.
            If (jObject("success").ToString = "True") Then
                If jObject.Count > 3 Then
                    Dim item = jObject("lowest_price").ToString
                    finalprice = Replace(item, "$", "")
                Else
                    finalprice = gunprice
                End If
            Else
                finalprice = gunprice
            End If

        Catch ex As WebException
            finalprice = gunprice
        Finally
            ' Closing the response and restoring the cursor happen whether or not the request
            ' worked.
            If Not objResponse Is Nothing Then objResponse.Close()
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Sells the clicked inventory tile (Name = the item, Tag = its wear condition) for its market
    ''' price, or for an offline price made from its wear when the market does not answer. The money
    ''' goes to the bank balance with a statement line.
    ''' </summary>
    Private Sub pic_Click(sender As Object, e As EventArgs)
        Dim pic As PictureBox = sender
        gunname = pic.Name & " (" & pic.Tag & ")"

        ' Better wear sells for more. randommarketprice is in cents, so the offline price is never 0.
        If pic.Tag = "Factory New" Then
            conditionprice = 1
        ElseIf pic.Tag = "Minimal Wear" Then
            conditionprice = 0.8
        ElseIf pic.Tag = "Field-Tested" Then
            conditionprice = 0.6
        ElseIf pic.Tag = "Well-Worn" Then
            conditionprice = 0.4
        Else
            conditionprice = 0.2
        End If
        randommarketprice = RND.Next(10, 1001)
        ' Example: marketprice 5, Field-Tested 0.6 and a draw of 250 give 5 × 0.6 × 250 / 100 =
        ' 7.5.
        gunprice = Math.Round(marketprice * conditionprice * randommarketprice / 100, 2)

        getmarketprice()
        ' The market answers "1.23" whatever the culture, so a string is read with the invariant one.
        Dim price As Double = If(TypeOf finalprice Is String, Double.Parse(finalprice, Globalization.CultureInfo.InvariantCulture), finalprice)
        ' 7.5 becomes "7.50", with a dot in any culture, for both the dialog and the statement.
        totalprice = price.ToString("0.00", Globalization.CultureInfo.InvariantCulture)

        If MsgBox("Sell " & gunname & " for $" & totalprice & "?", MsgBoxStyle.YesNo, "GO Case Simulator") = MsgBoxResult.Yes Then
            My.Settings.bankbalance += price
            My.Settings.statements.Add("Sold " & gunname & " for $" & totalprice)
            ' The tile's Name and Tag rebuild the stored "name,condition" entry. The same index is
            ' then used on ListBox1, so its items must stay in the same order as
            ' My.Settings.inventory.
            Dim index As Integer = My.Settings.inventory.IndexOf(pic.Name & "," & pic.Tag)
            My.Settings.inventory.RemoveAt(index)
            ' Clearing the selection raises SelectedIndexChanged once, and deletegun keeps that from
            ' adding a tile; with nothing selected, removing the entry raises nothing.
            deletegun = ListBox1.SelectedIndex <> -1
            ListBox1.SelectedIndex = -1
            ListBox1.Items.RemoveAt(index)
            ' Remaining tiles keep their places, so a sale leaves a gap until the grid is rebuilt.
            inventorypanel.Controls.Remove(pic)
            My.Settings.Save()
            marketactivity.moneybalance.Text = My.Settings.bankbalance
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The saved reset flag restarts the grid at the origin once, then is cleared and saved.
        If My.Settings.resetinventory = True Then
            startlocationy = 0
            startlocationx = 0
            inventorynewline = 0
            My.Settings.resetinventory = False
            My.Settings.Save()
        End If
        ' Scrolling back to the top first makes the new Location count from the panel's origin,
        ' since locations in a scrolled panel are relative to the visible area.
        inventorypanel.AutoScrollPosition = New Point(0, 0)
        ' A row holds five tiles of 113 pixels on a 117 step, so the sixth tile goes to (0, 117).
        If inventorynewline >= 5 Then
            startlocationy += 117
            inventorynewline = 0
            startlocationx = 0
        End If
        Dim pic As New PictureBox
        If deletegun = False Then
            If ListBox1.Items.Count > 0 Then
                ' The first part of the entry names both the resource image and the tile; the
                ' second becomes the Tag that pic_Click reads as the wear.
                aryTextFile = ListBox1.SelectedItem.ToString.Split(",")
                inventorypanel.AutoScrollPosition = New Point(0, 0)
                pic.Image = My.Resources.ResourceManager.GetObject(aryTextFile(0))
                pic.SizeMode = PictureBoxSizeMode.StretchImage
                pic.Location = New Point(startlocationx, startlocationy)
                startlocationx += 117
                pic.Size = New Size(113, 113)
                pic.Cursor = Cursors.Hand
                pic.Name = aryTextFile(0)
                pic.Tag = aryTextFile(1)
                inventorynewline += 1
                AddHandler pic.Click, AddressOf pic_Click
                inventorypanel.Controls.Add(pic)
            End If
        End If
        pic = Nothing
        aryTextFile = Nothing
        ' Clearing the flag here means only one selection change is skipped per sale.
        deletegun = False
    End Sub


End Class
