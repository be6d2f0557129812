' Runs the main form's menu: choosing a case and a key from the inventory, checking that they
' pair, and opening the unlocking panel, along with achievement pop-ups, level-ups and switching
' between inventory panels. Key and case click handlers check the counts stored in My.Settings,
' then write the choice into the shared fields currentkey/currentcase and set the flags
' keyselected/caseselected. Timer2 polls those fields and either opens the unlocking panel, which
' also stops Timer2, or clears the selection. Button2 and PictureBox88 reset the selection and
' restart Timer2 for the next pairing. cheevotimer turns stored counters into achievements shown
' in cheevobox, and xptimer carries surplus experience into the next level.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    '================================= KEY OR CASE SELECTION BUTTONS ========================================================================================================================================================================
    Private Sub PictureBox63_Click_1(sender As Object, e As EventArgs) Handles PictureBox63.Click
        buttonclicksound()

        ' The key count is read from the persisted settings, so a count of zero or less rejects
        ' the click and leaves any earlier key selection as it was.
        If My.Settings.winterkey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else

            selectedkey.BackgroundImage = My.Resources.winteroffensivekey
            ' The tag "winterkey" must match the string Timer2_Tick compares against, and only
            ' "wintercase" accepts it there.
            currentkey = "winterkey"
            keyselected = True
        End If

    End Sub


    ''' <summary>
    ''' Disabling Timer2 stops the pairing check from running again while the panel is open. Button2
    ''' and PictureBox88 turn it back on.
    ''' </summary>
    Sub showunlockingpanel()
        unlockingpanel.Visible = True
        Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' Polls until both a case and a key are chosen, then checks the pair against the table below.
    ''' With only one of them selected, a tick does nothing, so picking the case and the key in
    ''' either order works.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If caseselected = True And keyselected = True Then
            ' One gokey opens any of four cases. Each esportskey case accepts esportskey. Every
            ' other case needs its own matching key tag.
            If currentcase = "gocase1" And currentkey = "gokey" Then
                showunlockingpanel()
            ElseIf currentcase = "gocase2" And currentkey = "gokey" Then
                showunlockingpanel()
            ElseIf currentcase = "gocase3" And currentkey = "gokey" Then
                showunlockingpanel()
            ElseIf currentcase = "bravocase" And currentkey = "gokey" Then
                showunlockingpanel()
            ElseIf currentcase = "vancase" And currentkey = "vankey" Then
                showunlockingpanel()
            ElseIf currentcase = "esports2013" And currentkey = "esportskey" Then
                showunlockingpanel()
            ElseIf currentcase = "esportswinter" And currentkey = "esportskey" Then
                showunlockingpanel()
            ElseIf currentcase = "esports2014" And currentkey = "esportskey" Then
                showunlockingpanel()
            ElseIf currentcase = "huntsmancase" And currentkey = "huntsmankey" Then
                showunlockingpanel()
            ElseIf currentcase = "phoenixcase" And currentkey = "phoenixkey" Then
                showunlockingpanel()
            ElseIf currentcase = "wintercase" And currentkey = "winterkey" Then
                showunlockingpanel()
            ElseIf currentcase = "breakoutcase" And currentkey = "breakoutkey" Then
                showunlockingpanel()
            ElseIf currentcase = "chromacase" And currentkey = "chromakey" Then
                showunlockingpanel()
            ElseIf currentcase = "chroma2case" And currentkey = "chroma2key" Then
                showunlockingpanel()
            ElseIf currentcase = "falchioncase" And currentkey = "falchionkey" Then
                showunlockingpanel()
            ElseIf currentcase = "shadowcase" And currentkey = "shadowkey" Then
                showunlockingpanel()
            ElseIf currentcase = "packagecache" And currentkey = "" Then
                showunlockingpanel()
            ElseIf currentcase = "packagecobble" And currentkey = "" Then
                showunlockingpanel()
            ElseIf currentcase = "packagedust2" And currentkey = "" Then
                showunlockingpanel()
            ElseIf currentcase = "packageinferno" And currentkey = "" Then
                showunlockingpanel()
            ElseIf currentcase = "packagemirage" And currentkey = "" Then
                showunlockingpanel()
            ElseIf currentcase = "packageoverpass" And currentkey = "" Then
                showunlockingpanel()
            ElseIf currentcase = "packagetrain" And currentkey = "" Then
                showunlockingpanel()


            Else
                ' Both flags are cleared before the message box appears. Because MsgBox is modal
                ' and Timer2 keeps ticking, any tick that runs in the meantime finds the flags
                ' False and skips the check, so the message does not repeat.
                caseselected = False
                keyselected = False
                clearkeyandcase()
                MsgBox("Wrong key/case selected!", MsgBoxStyle.Critical, "GO Case Simulator")
            End If

        End If
    End Sub

    Private Sub PictureBox78_Click(sender As Object, e As EventArgs) Handles PictureBox78.Click
        buttonclicksound()
        ' Same pattern as the winter key: the stored count gates the selection, and "vankey" is
        ' the tag Timer2 pairs with "vancase".
        If My.Settings.vanguardkey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedkey.BackgroundImage = My.Resources.vanguardkey
            currentkey = "vankey"
            keyselected = True

        End If
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        buttonclicksound()
        Options.Show()

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs)
        addfunds.Show()
    End Sub

    Private Sub PictureBox65_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox65.MouseEnter
        ' Only the tooltip title changes on hover. Each picture box sets its own series title just
        ' before ToolTip1 shows it.
        ToolTip1.ToolTipTitle = "Container Series #2"
    End Sub

    Private Sub PictureBox66_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox66.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #5"
    End Sub

    Private Sub PictureBox67_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox67.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #19"
    End Sub

    Private Sub PictureBox68_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox68.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #1"
    End Sub

    Private Sub PictureBox69_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox69.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #4"
    End Sub

    Private Sub PictureBox70_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox70.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #10"
    End Sub

    Private Sub PictureBox71_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox71.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #17"
    End Sub

    Private Sub PictureBox72_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox72.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #11"
    End Sub

    Private Sub PictureBox73_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox73.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #7"
    End Sub

    Private Sub PictureBox74_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox74.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #3"
    End Sub

    Private Sub PictureBox75_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox75.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #18"
    End Sub

    Private Sub PictureBox77_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox77.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #29"
    End Sub

    Private Sub PictureBox79_Click(sender As Object, e As EventArgs) Handles PictureBox79.Click
        buttonclicksound()
        ' The persisted chroma key count gates the selection. The "chromakey" tag pairs only with
        ' "chromacase" in Timer2_Tick.
        If My.Settings.chromakey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")

        Else
            selectedkey.BackgroundImage = My.Resources.chromekeystore
            currentkey = "chromakey"
            keyselected = True

        End If
    End Sub

    Private Sub PictureBox80_Click(sender As Object, e As EventArgs) Handles PictureBox80.Click
        buttonclicksound()
        ' Cases are gated by their own stored count, separate from the key counts.
        If My.Settings.chromacase <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.chromacasestore
            currentcase = "chromacase"
            caseselected = True
            ' The preview slots are cleared first. Then 15 slots are filled for this case, so
            ' higher slots left from a case with more entries do not keep old images.
            clearpreview()
            preview1.BackgroundImage = My.Resources.chroma_1
            preview2.BackgroundImage = My.Resources.chroma_2
            preview3.BackgroundImage = My.Resources.chroma_3
            preview4.BackgroundImage = My.Resources.chroma_4
            preview5.BackgroundImage = My.Resources.chroma_5
            preview6.BackgroundImage = My.Resources.chroma_6
            preview7.BackgroundImage = My.Resources.chroma_7
            preview8.BackgroundImage = My.Resources.chroma_8
            preview9.BackgroundImage = My.Resources.chroma_9
            preview10.BackgroundImage = My.Resources.chroma_10
            preview11.BackgroundImage = My.Resources.chroma_11
            preview12.BackgroundImage = My.Resources.chroma_12
            preview13.BackgroundImage = My.Resources.chroma_13
            preview14.BackgroundImage = My.Resources.chroma_14
            preview15.BackgroundImage = My.Resources.chroma_15

            ' The loot preview is only ever shown here, never hidden, so it stays visible across
            ' later case choices.
            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            End If


        End If
    End Sub

    Private Sub PictureBox80_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox80.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #38"
    End Sub

    Private Sub PictureBox81_Click(sender As Object, e As EventArgs) Handles PictureBox81.Click

        ' Opens a fixed web address in the system's default handler through Process.Start. No
        ' click sound plays, unlike most other buttons.
        System.Diagnostics.Process.Start("https://steamcommunity.com/tradeoffer/new/?partner=12345678&token=TRADE_TOKEN_PLACEHOLDER")


    End Sub

    Private Sub PictureBox83_Click(sender As Object, e As EventArgs) Handles PictureBox83.Click
        marketplace.Show()
        buttonclicksound()
    End Sub

    ''' <summary>
    ''' Works as a two-way toggle between the gun inventory and the case/key panel. Any other
    ''' selected item leaves both panels as they are. The Object-to-String comparison depends on
    ''' late binding being allowed.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.SelectedItem = "Guns" Then
            inventorypanel.Visible = True
            caseandkeypanel.Visible = False
        End If

        If ComboBox1.SelectedItem = "Cases and Keys" Then

            caseandkeypanel.Visible = True
            inventorypanel.Visible = False
        End If

    End Sub

    Private Sub PictureBox86_Click(sender As Object, e As EventArgs) Handles PictureBox86.Click
        buttonclicksound()
        ' The "chroma2key" tag must match the Timer2_Tick entry for "chroma2case".
        If My.Settings.chroma2key <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")

        Else
            selectedkey.BackgroundImage = My.Resources.chroma2keyinv
            currentkey = "chroma2key"
            keyselected = True

        End If

    End Sub

    Private Sub PictureBox84_Click(sender As Object, e As EventArgs) Handles PictureBox84.Click
        buttonclicksound()

        If My.Settings.chroma2case <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.chroma2caseinv1
            currentcase = "chroma2case"
            caseselected = True
            ' This case fills 16 preview slots, one more than the chroma case, after clearpreview
            ' has emptied all of them.
            clearpreview()
            preview1.BackgroundImage = My.Resources.chroma2_1
            preview2.BackgroundImage = My.Resources.chroma2_2
            preview3.BackgroundImage = My.Resources.chroma2_3
            preview4.BackgroundImage = My.Resources.chroma2_4
            preview5.BackgroundImage = My.Resources.chroma2_5
            preview6.BackgroundImage = My.Resources.chroma2_6
            preview7.BackgroundImage = My.Resources.chroma2_7
            preview8.BackgroundImage = My.Resources.chroma2_8
            preview9.BackgroundImage = My.Resources.chroma2_9
            preview10.BackgroundImage = My.Resources.chroma2_10
            preview11.BackgroundImage = My.Resources.chroma2_11
            preview12.BackgroundImage = My.Resources.chroma2_12
            preview13.BackgroundImage = My.Resources.chroma2_13
            preview14.BackgroundImage = My.Resources.chroma2_14
            preview15.BackgroundImage = My.Resources.chroma2_15
            preview16.BackgroundImage = My.Resources.chroma2_16

            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            End If
        End If

    End Sub

    Private Sub PictureBox85_Click(sender As Object, e As EventArgs) Handles PictureBox85.Click
        buttonclicksound()
        ' The stored falchion case count gates selection. A count at or below zero leaves the
        ' current case unchanged.
        If My.Settings.falchioncase <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
        Else
            selectedcase.BackgroundImage = My.Resources.falchioncaseinv
            currentcase = "falchioncase"
            caseselected = True
            clearpreview()
            preview1.BackgroundImage = My.Resources.falchion_1
            preview2.BackgroundImage = My.Resources.falchion_2
            preview3.BackgroundImage = My.Resources.falchion_3
            preview4.BackgroundImage = My.Resources.falchion_4
            preview5.BackgroundImage = My.Resources.falchion_5
            preview6.BackgroundImage = My.Resources.falchion_6
            preview7.BackgroundImage = My.Resources.falchion_7
            preview8.BackgroundImage = My.Resources.falchion_8
            preview9.BackgroundImage = My.Resources.falchion_9
            preview10.BackgroundImage = My.Resources.falchion_10
            preview11.BackgroundImage = My.Resources.falchion_11
            preview12.BackgroundImage = My.Resources.falchion_12
            preview13.BackgroundImage = My.Resources.falchion_13
            preview14.BackgroundImage = My.Resources.falchion_14
            preview15.BackgroundImage = My.Resources.falchion_15
            preview16.BackgroundImage = My.Resources.falchion_16
            ' The 17th slot holds the knife image, making this the longest preview list in the
            ' file.
            preview17.BackgroundImage = My.Resources.falchionknifeinv

            If lootpreview.Visible = False Then
                lootpreview.Visible = True
            End If

        End If

    End Sub

    Private Sub PictureBox87_Click(sender As Object, e As EventArgs) Handles PictureBox87.Click
        buttonclicksound()
        ' The "falchionkey" tag pairs only with "falchioncase" in Timer2_Tick.
        If My.Settings.falchionkey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")

        Else
            selectedkey.BackgroundImage = My.Resources.falchionkeyinv
            currentkey = "falchionkey"
            keyselected = True

        End If

    End Sub

    ''' <summary>
    ''' Resets to a fresh selection: clears the chosen key, case and previews, switches the combo
    ''' box back to "Guns" (which also fires its SelectedIndexChanged toggle), and re-enables
    ''' Timer2, which showunlockingpanel had turned off. Without the re-enable, later selections
    ''' would never be checked.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        clearkeyandcase()
        clearpreview()
        ComboBox1.SelectedItem = "Guns"
        If Timer2.Enabled = False Then
            Timer2.Enabled = True
        End If

        If unlockingpanel.Visible = True Then
            unlockingpanel.Visible = False
        End If
        If inventorypanel.Visible = False Then
            inventorypanel.Visible = True
        End If
        buttonclicksound()
    End Sub
    ''' <summary>
    ''' Does the same reset as Button2_Click, step for step, so the two handlers must be kept in
    ''' sync when either one changes.
    ''' </summary>
    Private Sub PictureBox88_Click(sender As Object, e As EventArgs) Handles PictureBox88.Click
        clearkeyandcase()
        clearpreview()
        ComboBox1.SelectedItem = "Guns"
        If Timer2.Enabled = False Then
            Timer2.Enabled = True
        End If

        If unlockingpanel.Visible = True Then
            unlockingpanel.Visible = False
        End If
        If inventorypanel.Visible = False Then
            inventorypanel.Visible = True
        End If
        buttonclicksound()
    End Sub

    Private Sub debugbutton_Click(sender As Object, e As EventArgs) Handles debugbutton.Click
        ' Assigns the textbox text straight to the drop-chance value, relying on implicit
        ' conversion. Text that cannot convert to the field's type fails at this line.
        overallchancedrop = debugchance.Text
    End Sub

    Private Sub PictureBox84_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox84.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #48"
    End Sub

    Private Sub PictureBox85_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox85.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #50"
    End Sub

    ''' <summary>
    ''' Settings are saved before the pop-up appears, so an unlocked achievement and its points
    ''' persist even if the app closes while the box is showing.
    ''' </summary>
    Sub cheevoboxfunction()
        My.Settings.Save()
        cheevoboxtimer.Enabled = True
        cheevobox.Visible = True
    End Sub

    ''' <summary>
    ''' Each achievement is checked in turn and marked done once awarded, so its points are added
    ''' only once. The counter checks use exact equality, so an achievement unlocks only on a tick
    ''' when its counter equals the target value.
    ''' </summary>
    Private Sub cheevotimer_Tick(sender As Object, e As EventArgs) Handles cheevotimer.Tick

        If My.Settings.cheevo1 = False Then
            ' Example: when milspecs is exactly 1 on a tick, 5 points are added and cheevo1 is
            ' set. If the counter had already moved to 2 before any tick saw it, this achievement
            ' is not awarded by this check.
            If My.Settings.milspecs = 1 Then
                My.Settings.points += 5
                My.Settings.cheevo1 = True

                cheevotitle.Text = "Babby's first blue."
                cheevopic.BackgroundImage = My.Resources.cheevo1
                cheevoboxfunction()
            End If
        End If

        ' When several achievements unlock on the same tick, each adds its points, but the shared
        ' title and picture are overwritten, so the box shows the last one.
        If My.Settings.cheevo2 = False Then
            If My.Settings.restricteds = 1 Then
                My.Settings.points += 10
                My.Settings.cheevo2 = True
                cheevotitle.Text = "Grimace"
                cheevopic.BackgroundImage = My.Resources.cheevo2
                cheevoboxfunction()
            End If
        End If

        If My.Settings.cheevo3 = False Then
            If My.Settings.classifieds = 1 Then
                My.Settings.points += 15
                My.Settings.cheevo3 = True
                cheevotitle.Text = "So what?"
                cheevopic.BackgroundImage = My.Resources.cheevo3
                cheevoboxfunction()
            End If
        End If

        If My.Settings.cheevo4 = False Then
            If My.Settings.coverts = 1 Then
                My.Settings.points += 20
                My.Settings.cheevo4 = True
                cheevotitle.Text = "Reddy fReddy"
                cheevopic.BackgroundImage = My.Resources.cheevo4
                cheevoboxfunction()
            End If
        End If


        If My.Settings.cheevo5 = False Then
            If My.Settings.knivez = 1 Then
                My.Settings.points += 50
                My.Settings.cheevo5 = True
                cheevotitle.Text = "MOM GET THE CAMERA!!!111"
                cheevopic.BackgroundImage = My.Resources.cheevo5
                cheevoboxfunction()
            End If
        End If

        If My.Settings.cheevo6 = False Then
            ' Any one of the five StatTrak counters being exactly 1 is enough to unlock this
            ' achievement.
            If My.Settings.stattrakclassified = 1 Or My.Settings.stattrakcovert = 1 Or My.Settings.stattrakknife = 1 Or My.Settings.stattrakmilspec = 1 Or My.Settings.stattrakrestricted = 1 Then
                My.Settings.points += 10
                My.Settings.cheevo6 = True
                cheevotitle.Text = "300 confirmed kills"
                cheevopic.BackgroundImage = My.Resources.cheevo6
                cheevoboxfunction()
            End If
        End If

        If My.Settings.cheevo7 = False Then
            ' Example: this fires only on a tick when numberofcases equals 500 exactly, adding
            ' 1000 points.
            If My.Settings.numberofcases = 500 Then
                My.Settings.points += 1000
                My.Settings.cheevo7 = True
                cheevotitle.Text = "HL3 Funded"
                cheevopic.BackgroundImage = My.Resources.cheevo7
                cheevoboxfunction()
            End If
        End If


        If My.Settings.cheevo8 = False Then
            ' The level 20 and level 40 checks are independent, so each one unlocks on its own
            ' exact level.
            If My.Settings.level = 20 Then
                My.Settings.points += 50
                My.Settings.cheevo8 = True
                cheevotitle.Text = "Halfway There"
                cheevopic.BackgroundImage = My.Resources.Csgo_rank_level20
                cheevoboxfunction()
            End If
        End If

        If My.Settings.cheevo9 = False Then
            If My.Settings.level = 40 Then
                My.Settings.points += 200
                My.Settings.cheevo9 = True
                cheevotitle.Text = "Mad Max (Level)"
                cheevopic.BackgroundImage = My.Resources.Csgo_ranklevel40
                cheevoboxfunction()
            End If
        End If


    End Sub

    Private Sub cheevoboxtimer_Tick(sender As Object, e As EventArgs) Handles cheevoboxtimer.Tick

        ' Timing: the bar starts at 0 and gains 10 per tick, so ten ticks bring it to 100. The
        ' eleventh tick then hides the box, resets the bar and clears the title and picture for
        ' the next pop-up.
        If ProgressBar1.Value >= 100 Then
            cheevoboxtimer.Enabled = False
            ProgressBar1.Value = 0
            cheevobox.Visible = False
            cheevotitle.Text = Nothing
            cheevopic.BackgroundImage = Nothing
            Return
        End If


        ProgressBar1.Value += 10

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        awards.Show()
        buttonclicksound()
    End Sub


    Private Sub xptimer_Tick(sender As Object, e As EventArgs) Handles xptimer.Tick

        ' Only one level is gained per tick. If the surplus still reaches the new threshold, the
        ' next tick levels up again.
        If xp >= xpneeded Then

            ' The surplus carries over. Example: xp 130 with xpneeded 100 and xpmultiplier 1.5
            ' leaves xp at 30, raises xpneeded to 150 and adds one level.
            xpleftover = xp - xpneeded
            xp = 0
            xp += xpleftover
            ' The progress bar is reset here, before updateshit runs.
            ProgressBar2.Value = 0

            xpneeded *= xpmultiplier
            level += 1

            updateshit()
        End If

    End Sub

    ''' <summary>
    ''' Builds the result by appending one character at a time from the fixed alphabet, chosen by
    ''' index with Random.Next. Example: len 4 gives loopto 3 and four iterations, so four
    ''' characters. A len of zero or less runs the loop zero times.
    ''' </summary>
    Public Function GenerateRandomString(ByRef len As Integer, ByRef upper As Boolean) As String
        ' A new Random instance is created on each call and then used for every character of the
        ' string.
        Dim r As Random = New Random, s As Char() = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLOMNOPQRSTUVWXYZ0123456789".ToCharArray, rets As String = String.Empty
        Dim loopto As Integer = (len - 1)
        For i As Integer = 0 To loopto
            rets += s(r.Next(s.Length))
        Next
        ' IIf evaluates both arguments, so the upper-cased copy is built even when upper is False.
        ' The Object result is converted back to String on return.
        Return IIf(upper, rets.ToUpper, rets)
    End Function

End Class
