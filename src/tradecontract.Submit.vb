Partial Public NotInheritable Class tradecontract
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one trade. It records the tier being traded in, rolls a case and an item number from
    ''' that tier's range, rolls a wear condition, then saves the result and opens the result sheet.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        ' The sound plays only when the mute setting is False. The rest of the handler runs either
        ' way, so muting changes nothing about the roll.
        If My.Settings.mute = False Then
            ' Background mode returns at once, so the click sound does not delay the roll.
            My.Computer.Audio.Play(My.Resources.buttonclick, AudioPlayMode.Background)
        End If

        ' The checked radio button is the tier the player receives, and the flag set is the tier
        ' below it. For example, choosing industrial sets consumer_contract. The setting is saved
        ' before the roll.
        If industrial.Checked = True Then
            ' Only one flag is set per click, and none is cleared here. A flag already true in
            ' saved settings from an earlier click still takes part in the ElseIf chains below,
            ' next to the one set now.
            My.Settings.consumer_contract = True
            ' Save writes the flag to disk at once. So if the roll below throws, for example on an
            ' empty tradeListBox2, the flag set here is already stored.
            My.Settings.Save()
        ElseIf milspec.Checked = True Then
            ' Choosing milspec sets industrial_contract. The chains below then draw from each
            ' case's industrial range, provided no earlier flag in that chain is also true.
            My.Settings.industrial_contract = True
            My.Settings.Save()
        ElseIf restricted.Checked = True Then
            ' Choosing restricted sets milspec_contract. In shadow_, for example, that selects
            ' Next(8, 12) and yields an item number from 8 to 11.
            My.Settings.milspec_contract = True
            My.Settings.Save()
        ElseIf classified.Checked = True Then
            ' Choosing classified sets restricted_contract. Only cases whose chain has a
            ' restricted branch can give a number for it; inferno_ and cache_, for example, have
            ' none.
            My.Settings.restricted_contract = True
            My.Settings.Save()
        ElseIf covert.Checked = True Then
            ' Covert, the highest tier offered here, sets classified_contract. If no radio button
            ' is checked at all, no flag is set, and the chains below use only the flags already
            ' saved.
            My.Settings.classified_contract = True
            My.Settings.Save()
        End If


        ' tradeListBox2 must hold at least one entry. The upper bound of Next is excluded, so every
        ' entry can be picked; with an empty list, Next(0, 0) returns 0 and Items(0) throws.
        Dim ctdrnd As New Random
        ' One Random instance serves all three draws in this handler: the list pick, the item
        ' number and the condition. Each draw advances the same sequence.
        Dim ctdint As Integer = ctdrnd.Next(0, tradeListBox2.Items.Count)
        ' The list entry is converted to String here, and it must exactly match one of the case
        ' prefixes below. A name that matches no branch leaves randomitem unchanged.
        Dim chancecasename As String = tradeListBox2.Items(ctdint)
        ' In each case below, the ElseIf order decides which contract flag counts. If several
        ' flags are true in settings, the first one in the chain wins. Random.Next(a, b) excludes
        ' b, so Next(8, 12) yields 8, 9, 10 or 11. When a equals b it returns a, so Next(15, 15)
        ' always gives 15.
        If chancecasename = "shadow_" Then
            ' Each range starts where the range of the tier below it ends. The higher tier's item
            ' numbers come after the lower tier's, so Next(8, 12) and Next(12, 15) never share a
            ' number.
            If My.Settings.milspec_contract = True Then
                ' With shadow_, the three tiers split item numbers 8 to 16 into 8–11, 12–14 and
                ' 15–16. The chain starts at milspec because this case has no consumer or
                ' industrial branch.
                randomitem = ctdrnd.Next(8, 12)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(12, 15)
            ElseIf My.Settings.classified_contract = True Then
                ' Next(15, 17) gives 15 or 16, since 17 is excluded.
                randomitem = ctdrnd.Next(15, 17)
            End If
        ElseIf chancecasename = "train_" Then
            ' In train_, the chain starts at consumer rather than milspec, so the set of tiers a
            ' case supports differs from case to case. Here consumer gives 7 to 12, six possible
            ' items.
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(7, 13)
            ElseIf My.Settings.industrial_contract = True Then
                ' Industrial gives 13 or 14, continuing right after the consumer range, which ends
                ' at 12.
                randomitem = ctdrnd.Next(13, 15)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "overpass_" Then
            ' Overpass_ has four tiers: 6–9, 10–12, 13–14, and then only 15 for restricted.
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(10, 13)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "mirage_" Then
            ' Mirage_ uses the same three ranges as dust2_: 7–11, 12–14, and then 15 alone.
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(12, 15)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "inferno_" Then
            ' This case has only consumer and industrial ranges. The other flags fall through and
            ' leave randomitem as it was.
            If My.Settings.consumer_contract = True Then
                ' Next(3, 5) gives 3 or 4, and Next(5, 7) below gives 5 or 6. These are the lowest
                ' item numbers of any case here.
                randomitem = ctdrnd.Next(3, 5)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(5, 7)
            End If
        ElseIf chancecasename = "dust2_" Then
            ' These ranges repeat those of mirage_ exactly, so a change to one is not reflected in
            ' the other.
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(12, 15)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "cobblestone_" Then
            ' Cobblestone_ is the only case with all five flags handled, from consumer through
            ' classified.
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(10, 12)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(12, 14)
            ElseIf My.Settings.restricted_contract = True Then
                ' Next(14, 15) can only return 14, and the classified branch below can only return
                ' 15. The two highest tiers therefore each have a single item.
                randomitem = ctdrnd.Next(14, 15)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "cache_" Then
            ' Only industrial and milspec are handled for this case. A consumer flag falls
            ' through.
            If My.Settings.industrial_contract = True Then
                ' Industrial gives 7 to 11. Because the chain begins at industrial, a
                ' consumer_contract flag alone assigns nothing here.
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.milspec_contract = True Then
                ' Next(12, 13) always returns 12, since the upper bound is excluded.
                randomitem = ctdrnd.Next(12, 13)
            End If
        ElseIf chancecasename = "wepcase" Then
            ' Wepcase has no underscore, so the list entry must match that exact text. Its tiers
            ' give 4–6, 7–8, and 9 only.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(4, 7)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(7, 9)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(9, 10)
            End If
        ElseIf chancecasename = "wepcase2_" Then
            ' Wepcase2_ and wepcase3_ use identical ranges: 6–9, 10–11, and 12 alone.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 13)
            End If
        ElseIf chancecasename = "wepcase3_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 13)
            End If
        ElseIf chancecasename = "esports2013_" Then
            ' The ranges match those of wepcase: 4–6, 7–8 and 9.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(4, 7)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(7, 9)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(9, 10)
            End If
        ElseIf chancecasename = "esportswinter" Then
            ' Esportswinter gives 7 or 8 for milspec, 9 to 11 for restricted, and 12 only for
            ' classified.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 9)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(9, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 13)
            End If
        ElseIf chancecasename = "esports2014_0" Then
            ' This case has the highest numbers of any case. Classified gives 16 or 17, and
            ' restricted spans four items, 12 to 15.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(12, 16)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(16, 18)
            End If
        ElseIf chancecasename = "huntsman_0" Then
            ' Huntsman_0 shares its ranges with bravo_ and chroma2_: 7–10, 11–13 and 14–15.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 11)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(11, 14)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(14, 16)
            End If
        ElseIf chancecasename = "phoenix_0" Then
            ' Phoenix_0 and winteroffensive_ both use 5–8, 9–11 and 12–13.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(5, 9)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(9, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 14)
            End If
        ElseIf chancecasename = "winteroffensive_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(5, 9)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(9, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 14)
            End If
        ElseIf chancecasename = "breakout_" Then
            ' Breakout_, van_ and chroma_ all use 6–9, 10–12 and 13–14.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 13)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            End If
        ElseIf chancecasename = "bravo_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 11)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(11, 14)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(14, 16)
            End If
        ElseIf chancecasename = "van_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 13)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            End If
        ElseIf chancecasename = "chroma2_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 11)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(11, 14)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(14, 16)
            End If
        ElseIf chancecasename = "falchion_" Then
            ' Falchion_ uses the same ranges as shadow_: 8 to 16 shifted down by one, giving 7–11,
            ' 12–14 and 15–16.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(12, 15)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(15, 17)
            End If
        ElseIf chancecasename = "chroma_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 13)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            End If

            'stattrak
        ElseIf chancecasename = "stattrak_shadow_" Then
            ' Each stattrak branch below uses exactly the ranges of its plain counterpart. Only
            ' the prefix differs, and the prefix is carried into the saved string, so a stattrak
            ' result differs from a plain one by name alone.
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(8, 12)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(12, 15)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(15, 17)
            End If
        ElseIf chancecasename = "stattrak_train_" Then
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(7, 13)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            ElseIf My.Settings.milspec_contract = True Then
                ' As in train_, milspec here yields item 15 every time.
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "stattrak_overpass_" Then
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(10, 13)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "stattrak_mirage_" Then
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(12, 15)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "stattrak_inferno_" Then
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(3, 5)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(5, 7)
            End If
        ElseIf chancecasename = "stattrak_dust2_" Then
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(12, 15)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "stattrak_cobblestone_" Then
            If My.Settings.consumer_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(10, 12)
            ElseIf My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(12, 14)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(14, 15)
            ElseIf My.Settings.classified_contract = True Then
                ' The last cobblestone tier always gives 15, matching the plain cobblestone_
                ' branch.
                randomitem = ctdrnd.Next(15, 15)
            End If
        ElseIf chancecasename = "stattrak_cache_" Then
            If My.Settings.industrial_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.milspec_contract = True Then
                ' Like cache_, this chain has no consumer branch, and milspec always gives 12.
                randomitem = ctdrnd.Next(12, 13)
            End If
        ElseIf chancecasename = "stattrakwepcase" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(4, 7)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(7, 9)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(9, 10)
            End If
        ElseIf chancecasename = "stattrakwepcase2_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 13)
            End If
        ElseIf chancecasename = "stattrakwepcase3_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 13)
            End If
        ElseIf chancecasename = "stattrakesports2013_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(4, 7)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(7, 9)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(9, 10)
            End If
        ElseIf chancecasename = "stattrakesportswinter_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 9)
            ElseIf My.Settings.restricted_contract = True Then
                ' This prefix ends in an underscore while the plain esportswinter prefix does not.
                ' Each must match its list entry exactly.
                randomitem = ctdrnd.Next(9, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 13)
            End If
        ElseIf chancecasename = "stattrakesports2014_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(12, 16)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(16, 18)
            End If
        ElseIf chancecasename = "stattrakhuntsman_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 11)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(11, 14)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(14, 16)
            End If
        ElseIf chancecasename = "stattrakphoenix_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(5, 9)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(9, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 14)
            End If
        ElseIf chancecasename = "stattrakwinoff_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(5, 9)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(9, 12)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(12, 14)
            End If
        ElseIf chancecasename = "stattrakbreakout_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 13)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            End If
        ElseIf chancecasename = "stattrakbravo_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 11)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(11, 14)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(14, 16)
            End If
        ElseIf chancecasename = "stattrakvan_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 13)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            End If
        ElseIf chancecasename = "stattrakchroma2_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 11)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(11, 14)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(14, 16)
            End If
        ElseIf chancecasename = "stattrakfalchion_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(7, 12)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(12, 15)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(15, 17)
            End If
        ElseIf chancecasename = "stattrakchroma_" Then
            If My.Settings.milspec_contract = True Then
                randomitem = ctdrnd.Next(6, 10)
            ElseIf My.Settings.restricted_contract = True Then
                randomitem = ctdrnd.Next(10, 13)
            ElseIf My.Settings.classified_contract = True Then
                randomitem = ctdrnd.Next(13, 15)
            End If
        End If

        'condition
        conditiontype = ctdrnd.Next(1, 6)
        ' Next(1, 6) returns 1 to 5, each with equal chance. Exactly one branch below therefore
        ' always assigns chancecondition, so the saved string never carries an empty or stale
        ' condition from this draw.
        If conditiontype = 1 Then
            chancecondition = "Well-Worn"
        ElseIf conditiontype = 2 Then
            chancecondition = "Field-Tested"
        ElseIf conditiontype = 3 Then
            chancecondition = "Battle-Scarred"
        ElseIf conditiontype = 4 Then
            chancecondition = "Minimal Wear"
        ElseIf conditiontype = 5 Then
            ' The numbers 1 to 5 map to conditions in a fixed order, so changing this mapping
            ' changes which condition each draw yields, without changing how often each comes up.
            chancecondition = "Factory New"
        End If


        ' The format is case prefix, item number, comma, then condition, with nothing between
        ' prefix and number. For example, "bravo_12,Field-Tested". The result sheet reads this
        ' setting, so it is saved before the sheet opens.
        My.Settings.tradecontractloot = chancecasename & randomitem.ToString & "," & chancecondition
        ' When the case name matched a branch above, the string holds exactly one comma, since no
        ' prefix or condition text contains one. A name that matched no branch is still written,
        ' followed by randomitem's current value.
        My.Settings.Save()
        ' Disabling the button allows only one roll per opening of this form. Another click would
        ' draw again and overwrite tradecontractloot.
        Button19.Enabled = False
        ' Show is non-modal, so this handler ends as soon as the sheet appears, and both forms
        ' stay open. The sheet finds the result already saved by the line above.
        tradesheet.Show()
    End Sub

    ''' <summary>
    ''' Once checked, the box disables itself, so the player can no longer uncheck it. The Else
    ''' branch runs only when the box is cleared in code.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        ' Changing Enabled does not change Checked, so the assignments here do not raise
        ' CheckedChanged again.
        If CheckBox4.Checked = True Then
            CheckBox4.Enabled = False
        Else
            ' This restores the box to an enabled state after code clears it, letting the player
            ' check it once more.
            CheckBox4.Enabled = True
        End If

    End Sub
End Class
