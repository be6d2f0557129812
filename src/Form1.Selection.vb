' Handles the clicks that pick which case and which key the player will use. Each case thumbnail
' checks that case's stored count in application settings. If at least one is owned, it shows the
' case in selectedcase, stores its name in currentcase, sets caseselected, and fills the loot
' preview slots with that case's item images. Key thumbnails do the same for currentkey,
' keyselected and selectedkey, without any preview. Cases fill between 10 and 18 of the 20 preview
' slots, so each case handler calls clearpreview before filling its own slots.
Imports AxShockwaveFlashObjects
Imports Newtonsoft.Json
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Handles the esports 2013 case thumbnail. The check refuses a stored count of zero or any
    ''' negative value, and a count of 1 passes. Nothing here lowers the count, so choosing the same
    ''' case again costs nothing.
    ''' </summary>
    Private Sub PictureBox65_Click(sender As Object, e As EventArgs) Handles PictureBox65.Click
        buttonclicksound()
        If My.Settings.esports2013 <= 0 Then
            ' On refusal, currentcase, caseselected, selectedcase and the preview slots are all
            ' left unchanged, so whatever case was chosen before stays selected.
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.esports2013
            ' This string identifies the chosen case once selection is done, and it is set
            ' together with caseselected so the two always describe the same choice.
            currentcase = "esports2013"
            caseselected = True
            ' Clearing must come before filling because cases use different numbers of slots. This
            ' case fills 10. Without the clear, after picking the esports 2014 case (18 slots),
            ' slots 11 to 18 would still show that case's items beside these.
            clearpreview()
            preview1.BackgroundImage = My.Resources.esports2013_1
            preview2.BackgroundImage = My.Resources.esports2013_2
            preview3.BackgroundImage = My.Resources.esports2013_3
            preview4.BackgroundImage = My.Resources.esports2013_4
            preview5.BackgroundImage = My.Resources.esports2013_5
            preview6.BackgroundImage = My.Resources.esports2013_6
            preview7.BackgroundImage = My.Resources.esports2013_7
            preview8.BackgroundImage = My.Resources.esports2013_8
            preview9.BackgroundImage = My.Resources.esports2013_9
            preview10.BackgroundImage = My.Resources.esports2013_10
            ' These handlers only ever show lootpreview and never hide it. The empty Else leaves
            ' an already visible panel as it is.
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If

        End If
    End Sub
    ''' <summary>
    ''' Empties all twenty preview slots, which is as many as any case handler can fill, so a case
    ''' that fills fewer slots leaves the rest blank. It resets only the images. It does not change
    ''' currentcase, caseselected or the visibility of lootpreview.
    ''' </summary>
    Public Sub clearpreview()
        preview1.BackgroundImage = Nothing
        preview2.BackgroundImage = Nothing
        preview3.BackgroundImage = Nothing
        preview4.BackgroundImage = Nothing
        preview5.BackgroundImage = Nothing
        preview6.BackgroundImage = Nothing
        preview7.BackgroundImage = Nothing
        preview8.BackgroundImage = Nothing
        preview9.BackgroundImage = Nothing
        preview10.BackgroundImage = Nothing
        preview11.BackgroundImage = Nothing
        preview12.BackgroundImage = Nothing
        preview13.BackgroundImage = Nothing
        preview14.BackgroundImage = Nothing
        preview15.BackgroundImage = Nothing
        preview16.BackgroundImage = Nothing
        preview17.BackgroundImage = Nothing
        preview18.BackgroundImage = Nothing
        preview19.BackgroundImage = Nothing
        preview20.BackgroundImage = Nothing
    End Sub
    ''' <summary>
    ''' Handles the first weapon case thumbnail, whose count is read from the gocase1 setting.
    ''' </summary>
    Private Sub PictureBox68_Click(sender As Object, e As EventArgs) Handles PictureBox68.Click
        buttonclicksound()
        ' The count is turned into text and then compared with 0. Visual Basic converts it back to
        ' a number for the comparison, so a stored 3 passes and 0 is refused, as in the other
        ' handlers.
        If My.Settings.gocase1.ToString <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.gocase1
            currentcase = "gocase1"
            caseselected = True
            ' This case fills slots 1 to 10, so slots 11 to 20 stay empty after the clear.
            clearpreview()
            ' The slot order is as written, not by resource number. Slot 1 gets wepcase2 and slot
            ' 2 gets wepcase1. Slot 4 gets wepcase5 and slot 5 gets wepcase4. Slots 3 and 6 to 10
            ' match their numbers.
            preview1.BackgroundImage = My.Resources.wepcase2
            preview2.BackgroundImage = My.Resources.wepcase1
            preview3.BackgroundImage = My.Resources.wepcase3
            preview4.BackgroundImage = My.Resources.wepcase5
            preview5.BackgroundImage = My.Resources.wepcase4
            preview6.BackgroundImage = My.Resources.wepcase6
            preview7.BackgroundImage = My.Resources.wepcase7
            preview8.BackgroundImage = My.Resources.wepcase8
            preview9.BackgroundImage = My.Resources.wepcase9
            preview10.BackgroundImage = My.Resources.wepcase10
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the esports winter case thumbnail. It needs a positive esportswinter count.
    ''' </summary>
    Private Sub PictureBox66_Click(sender As Object, e As EventArgs) Handles PictureBox66.Click
        buttonclicksound()
        If My.Settings.esportswinter <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.esportswinter
            currentcase = "esportswinter"
            caseselected = True
            ' This case fills 13 slots, and slots 14 to 20 are left blank by the clear.
            clearpreview()
            preview1.BackgroundImage = My.Resources.esportswinter1
            preview2.BackgroundImage = My.Resources.esportswinter2
            preview3.BackgroundImage = My.Resources.esportswinter3
            preview4.BackgroundImage = My.Resources.esportswinter4
            preview5.BackgroundImage = My.Resources.esportswinter5
            preview6.BackgroundImage = My.Resources.esportswinter6
            preview7.BackgroundImage = My.Resources.esportswinter7
            preview8.BackgroundImage = My.Resources.esportswinter8
            preview9.BackgroundImage = My.Resources.esportswinter9
            preview10.BackgroundImage = My.Resources.esportswinter10
            preview11.BackgroundImage = My.Resources.esportswinter11
            preview12.BackgroundImage = My.Resources.esportswinter12
            preview13.BackgroundImage = My.Resources.esportswinter13
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If

        End If
    End Sub

    ''' <summary>
    ''' Handles the esports 2014 case thumbnail. At 18 slots, this is the largest preview of any
    ''' handler here.
    ''' </summary>
    Private Sub PictureBox67_Click(sender As Object, e As EventArgs) Handles PictureBox67.Click
        buttonclicksound()
        If My.Settings.esports2014 <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.esports2014
            currentcase = "esports2014"
            caseselected = True
            ' After the clear, only slots 19 and 20 remain empty. No handler here fills those two,
            ' so they are always blank after any case is selected.
            clearpreview()
            preview1.BackgroundImage = My.Resources.esports2014_01
            preview2.BackgroundImage = My.Resources.esports2014_02
            preview3.BackgroundImage = My.Resources.esports2014_03
            preview4.BackgroundImage = My.Resources.esports2014_04
            preview5.BackgroundImage = My.Resources.esports2014_05
            preview6.BackgroundImage = My.Resources.esports2014_06
            preview7.BackgroundImage = My.Resources.esports2014_07
            preview8.BackgroundImage = My.Resources.esports2014_08
            preview9.BackgroundImage = My.Resources.esports2014_09
            ' Resource names from the tenth item on use a 0 prefix before the two digits (_010 to
            ' _018), so slot 10 maps to esports2014_010.
            preview10.BackgroundImage = My.Resources.esports2014_010
            preview11.BackgroundImage = My.Resources.esports2014_011
            preview12.BackgroundImage = My.Resources.esports2014_012
            preview13.BackgroundImage = My.Resources.esports2014_013
            preview14.BackgroundImage = My.Resources.esports2014_014
            preview15.BackgroundImage = My.Resources.esports2014_015
            preview16.BackgroundImage = My.Resources.esports2014_016
            preview17.BackgroundImage = My.Resources.esports2014_017
            preview18.BackgroundImage = My.Resources.esports2014_018
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If

        End If
    End Sub

    ''' <summary>
    ''' Handles the second weapon case thumbnail. It needs a positive gocase2 count.
    ''' </summary>
    Private Sub PictureBox69_Click(sender As Object, e As EventArgs) Handles PictureBox69.Click
        buttonclicksound()
        If My.Settings.gocase2 <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.gocase2
            currentcase = "gocase2"
            caseselected = True
            ' Fills 13 slots in plain numeric order, wepcase2_1 to wepcase2_13. Slots 14 to 20
            ' stay blank.
            clearpreview()
            preview1.BackgroundImage = My.Resources.wepcase2_1
            preview2.BackgroundImage = My.Resources.wepcase2_2
            preview3.BackgroundImage = My.Resources.wepcase2_3
            preview4.BackgroundImage = My.Resources.wepcase2_4
            preview5.BackgroundImage = My.Resources.wepcase2_5
            preview6.BackgroundImage = My.Resources.wepcase2_6
            preview7.BackgroundImage = My.Resources.wepcase2_7
            preview8.BackgroundImage = My.Resources.wepcase2_8
            preview9.BackgroundImage = My.Resources.wepcase2_9
            preview10.BackgroundImage = My.Resources.wepcase2_10
            preview11.BackgroundImage = My.Resources.wepcase2_11
            preview12.BackgroundImage = My.Resources.wepcase2_12
            preview13.BackgroundImage = My.Resources.wepcase2_13
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If

        End If
    End Sub

    ''' <summary>
    ''' Handles the third weapon case thumbnail. It needs a positive gocase3 count.
    ''' </summary>
    Private Sub PictureBox70_Click(sender As Object, e As EventArgs) Handles PictureBox70.Click
        buttonclicksound()
        If My.Settings.gocase3 <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.gocase3
            currentcase = "gocase3"
            caseselected = True
            ' Fills 13 slots, wepcase3_1 to wepcase3_13. Slots 14 to 20 stay blank.
            clearpreview()
            preview1.BackgroundImage = My.Resources.wepcase3_1
            preview2.BackgroundImage = My.Resources.wepcase3_2
            preview3.BackgroundImage = My.Resources.wepcase3_3
            preview4.BackgroundImage = My.Resources.wepcase3_4
            preview5.BackgroundImage = My.Resources.wepcase3_5
            preview6.BackgroundImage = My.Resources.wepcase3_6
            preview7.BackgroundImage = My.Resources.wepcase3_7
            preview8.BackgroundImage = My.Resources.wepcase3_8
            preview9.BackgroundImage = My.Resources.wepcase3_9
            preview10.BackgroundImage = My.Resources.wepcase3_10
            preview11.BackgroundImage = My.Resources.wepcase3_11
            preview12.BackgroundImage = My.Resources.wepcase3_12
            preview13.BackgroundImage = My.Resources.wepcase3_13

            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If

        End If
    End Sub

    ''' <summary>
    ''' Handles the huntsman case thumbnail. It needs a positive huntsmancase count.
    ''' </summary>
    Private Sub PictureBox71_Click_1(sender As Object, e As EventArgs) Handles PictureBox71.Click
        buttonclicksound()
        If My.Settings.huntsmancase <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.huntsmancase
            currentcase = "huntsmancase"
            caseselected = True
            ' Fills 16 slots. As with esports 2014, items from ten on use the _010 style names,
            ' and slots 17 to 20 stay blank.
            clearpreview()
            preview1.BackgroundImage = My.Resources.huntsman_01
            preview2.BackgroundImage = My.Resources.huntsman_02
            preview3.BackgroundImage = My.Resources.huntsman_03
            preview4.BackgroundImage = My.Resources.huntsman_04
            preview5.BackgroundImage = My.Resources.huntsman_05
            preview6.BackgroundImage = My.Resources.huntsman_06
            preview7.BackgroundImage = My.Resources.huntsman_07
            preview8.BackgroundImage = My.Resources.huntsman_08
            preview9.BackgroundImage = My.Resources.huntsman_09
            preview10.BackgroundImage = My.Resources.huntsman_010
            preview11.BackgroundImage = My.Resources.huntsman_011
            preview12.BackgroundImage = My.Resources.huntsman_012
            preview13.BackgroundImage = My.Resources.huntsman_013
            preview14.BackgroundImage = My.Resources.huntsman_014
            preview15.BackgroundImage = My.Resources.huntsman_015
            preview16.BackgroundImage = My.Resources.huntsman_016
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the phoenix case thumbnail. It needs a positive phoenixcase count.
    ''' </summary>
    Private Sub PictureBox72_Click_1(sender As Object, e As EventArgs) Handles PictureBox72.Click
        buttonclicksound()
        If My.Settings.phoenixcase <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.phoenixcase
            currentcase = "phoenixcase"
            caseselected = True
            ' Fills 14 slots. Slots 14 to 20 are cleared first and slot 14 is then refilled,
            ' leaving 15 to 20 blank.
            clearpreview()
            preview1.BackgroundImage = My.Resources.phoenix_01
            preview2.BackgroundImage = My.Resources.phoenix_02
            preview3.BackgroundImage = My.Resources.phoenix_03
            preview4.BackgroundImage = My.Resources.phoenix_04
            preview5.BackgroundImage = My.Resources.phoenix_05
            preview6.BackgroundImage = My.Resources.phoenix_06
            preview7.BackgroundImage = My.Resources.phoenix_07
            preview8.BackgroundImage = My.Resources.phoenix_08
            preview9.BackgroundImage = My.Resources.phoenix_09
            preview10.BackgroundImage = My.Resources.phoenix_010
            preview11.BackgroundImage = My.Resources.phoenix_011
            preview12.BackgroundImage = My.Resources.phoenix_012
            preview13.BackgroundImage = My.Resources.phoenix_013
            preview14.BackgroundImage = My.Resources.phoenix_014
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the winter case thumbnail. The count setting and the stored currentcase value are
    ''' both "wintercase", while the images come from the winteroffensive resources.
    ''' </summary>
    Private Sub PictureBox73_Click_1(sender As Object, e As EventArgs) Handles PictureBox73.Click
        buttonclicksound()
        If My.Settings.wintercase <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.winteroffensive
            ' This stores the settings name, not the resource name, so any comparison with
            ' currentcase must use "wintercase".
            currentcase = "wintercase"
            caseselected = True
            ' Fills 14 slots, and slots 15 to 20 stay blank.
            clearpreview()
            preview1.BackgroundImage = My.Resources.winteroffensive_1
            preview2.BackgroundImage = My.Resources.winteroffensive_2
            preview3.BackgroundImage = My.Resources.winteroffensive_3
            preview4.BackgroundImage = My.Resources.winteroffensive_4
            preview5.BackgroundImage = My.Resources.winteroffensive_5
            preview6.BackgroundImage = My.Resources.winteroffensive_6
            preview7.BackgroundImage = My.Resources.winteroffensive_7
            preview8.BackgroundImage = My.Resources.winteroffensive_8
            preview9.BackgroundImage = My.Resources.winteroffensive_9
            preview10.BackgroundImage = My.Resources.winteroffensive_10
            preview11.BackgroundImage = My.Resources.winteroffensive_11
            preview12.BackgroundImage = My.Resources.winteroffensive_12
            preview13.BackgroundImage = My.Resources.winteroffensive_13
            preview14.BackgroundImage = My.Resources.winteroffensive_14
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the breakout case thumbnail. It needs a positive breakoutcase count.
    ''' </summary>
    Private Sub PictureBox75_Click_1(sender As Object, e As EventArgs) Handles PictureBox75.Click
        buttonclicksound()
        If My.Settings.breakoutcase <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.breakoutcase
            currentcase = "breakoutcase"
            caseselected = True
            ' Fills 15 slots, and slots 16 to 20 stay blank.
            clearpreview()
            preview1.BackgroundImage = My.Resources.breakout_1
            preview2.BackgroundImage = My.Resources.breakout_2
            preview3.BackgroundImage = My.Resources.breakout_3
            preview4.BackgroundImage = My.Resources.breakout_4
            preview5.BackgroundImage = My.Resources.breakout_5
            preview6.BackgroundImage = My.Resources.breakout_6
            preview7.BackgroundImage = My.Resources.breakout_7
            preview8.BackgroundImage = My.Resources.breakout_8
            preview9.BackgroundImage = My.Resources.breakout_9
            preview10.BackgroundImage = My.Resources.breakout_10
            preview11.BackgroundImage = My.Resources.breakout_11
            preview12.BackgroundImage = My.Resources.breakout_12
            preview13.BackgroundImage = My.Resources.breakout_13
            preview14.BackgroundImage = My.Resources.breakout_14
            preview15.BackgroundImage = My.Resources.breakout_15
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the bravo case thumbnail. It needs a positive bravocase count.
    ''' </summary>
    Private Sub PictureBox74_Click_1(sender As Object, e As EventArgs) Handles PictureBox74.Click
        buttonclicksound()
        If My.Settings.bravocase <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.bravocase
            currentcase = "bravocase"
            caseselected = True
            ' Fills 16 slots, and slots 17 to 20 stay blank.
            clearpreview()
            preview1.BackgroundImage = My.Resources.bravo_1
            preview2.BackgroundImage = My.Resources.bravo_2
            preview3.BackgroundImage = My.Resources.bravo_3
            preview4.BackgroundImage = My.Resources.bravo_4
            preview5.BackgroundImage = My.Resources.bravo_5
            preview6.BackgroundImage = My.Resources.bravo_6
            preview7.BackgroundImage = My.Resources.bravo_7
            preview8.BackgroundImage = My.Resources.bravo_8
            preview9.BackgroundImage = My.Resources.bravo_9
            preview10.BackgroundImage = My.Resources.bravo_10
            preview11.BackgroundImage = My.Resources.bravo_11
            preview12.BackgroundImage = My.Resources.bravo_12
            preview13.BackgroundImage = My.Resources.bravo_13
            preview14.BackgroundImage = My.Resources.bravo_14
            preview15.BackgroundImage = My.Resources.bravo_15
            preview16.BackgroundImage = My.Resources.bravo_16
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the tradecontract form with Show, which is modeless, so this form keeps taking clicks
    ''' while that one is open.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        buttonclicksound()
        tradecontract.Show()
    End Sub

    ''' <summary>
    ''' Closes this form directly. Unlike the other handlers in this file, it plays no click sound
    ''' first.
    ''' </summary>
    Private Sub PictureBox76_Click(sender As Object, e As EventArgs) Handles PictureBox76.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles the vanguard case thumbnail. The count is read from vanguardcase and the icon from
    ''' the vanguardcase resource.
    ''' </summary>
    Private Sub PictureBox77_Click(sender As Object, e As EventArgs) Handles PictureBox77.Click
        buttonclicksound()
        If My.Settings.vanguardcase <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.vanguardcase
            ' The stored name is "vancase", not the settings name "vanguardcase", so anything that
            ' compares currentcase must use this exact text.
            currentcase = "vancase"
            caseselected = True
            ' Fills 15 slots, and slots 16 to 20 stay blank.
            clearpreview()
            preview1.BackgroundImage = My.Resources.van_1
            preview2.BackgroundImage = My.Resources.van_2
            preview3.BackgroundImage = My.Resources.van_3
            preview4.BackgroundImage = My.Resources.van_4
            preview5.BackgroundImage = My.Resources.van_5
            preview6.BackgroundImage = My.Resources.van_6
            preview7.BackgroundImage = My.Resources.van_7
            preview8.BackgroundImage = My.Resources.van_8
            preview9.BackgroundImage = My.Resources.van_9
            preview10.BackgroundImage = My.Resources.van_10
            preview11.BackgroundImage = My.Resources.van_11
            preview12.BackgroundImage = My.Resources.van_12
            preview13.BackgroundImage = My.Resources.van_13
            preview14.BackgroundImage = My.Resources.van_14
            preview15.BackgroundImage = My.Resources.van_15
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes a fixed string into the gopoints text on marketplace. Only that control's text
    ''' changes here, and no setting is written.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        marketplace.gopoints.Text = "9000000"
    End Sub

    ''' <summary>
    ''' Key handlers follow the case pattern but are simpler. They check the key count, show the key
    ''' in selectedkey, and set currentkey and keyselected. They do not touch the previews. Nothing
    ''' here checks that the chosen key fits currentcase, so a key and a case can be selected in
    ''' either order and in any combination.
    ''' </summary>
    Private Sub PictureBox64_Click_1(sender As Object, e As EventArgs) Handles PictureBox64.Click
        buttonclicksound()
        If My.Settings.esportskey <= 0 Then
            ' The refusal message says keys rather than cases. A refused click leaves any earlier
            ' key selection in place.
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedkey.BackgroundImage = My.Resources.esportskey
            currentkey = "esportskey"
            keyselected = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the breakout key thumbnail. It needs a positive breakoutkey count, and the stored
    ''' name matches the setting.
    ''' </summary>
    Private Sub PictureBox59_Click_1(sender As Object, e As EventArgs) Handles PictureBox59.Click
        buttonclicksound()
        If My.Settings.breakoutkey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedkey.BackgroundImage = My.Resources.breakoutkey
            currentkey = "breakoutkey"
            keyselected = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the gokey thumbnail. Its count comes from the gokey setting.
    ''' </summary>
    Private Sub PictureBox60_Click_1(sender As Object, e As EventArgs) Handles PictureBox60.Click
        buttonclicksound()
        If My.Settings.gokey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedkey.BackgroundImage = My.Resources.gokey
            currentkey = "gokey"
            keyselected = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the huntsman key thumbnail. It needs a positive huntsmankey count.
    ''' </summary>
    Private Sub PictureBox61_Click_1(sender As Object, e As EventArgs) Handles PictureBox61.Click
        buttonclicksound()
        If My.Settings.huntsmankey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedkey.BackgroundImage = My.Resources.huntsmankey
            currentkey = "huntsmankey"
            keyselected = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the phoenix key thumbnail. It needs a positive phoenixkey count, and like every key
    ''' handler here it leaves the case selection untouched.
    ''' </summary>
    Private Sub PictureBox62_Click_1(sender As Object, e As EventArgs) Handles PictureBox62.Click
        buttonclicksound()
        If My.Settings.phoenixkey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedkey.BackgroundImage = My.Resources.phoenixkey
            currentkey = "phoenixkey"
            keyselected = True
        End If
    End Sub

End Class
