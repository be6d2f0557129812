' Runs three features of the main form: a paycheck countdown that needs a typed code to claim a
' bank credit, case and key selection from the saved inventory with a loot preview, and a timed
' souvenir package drop. Each paychecktimer tick moves ProgressBar3 one step toward 1800, copies
' the countdown to the marketactivity form and writes it into My.Settings; at 1800 the timer stops
' and Button4_Click checks the shown code before paying and restarting. Case clicks record
' currentcase and the selection flags, then call clearpreview before filling the preview slots.
' Timer3 fills ProgressBar4 up to packagedroptime and then enables Button5, whose click rolls a
' weighted random package, resets the bar and restarts Timer3.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer


    Private Sub paychecktimer_Tick(sender As Object, e As EventArgs) Handles paychecktimer.Tick

        ' One step per tick, so 1800 ticks end the countdown. The timer then stops and a fresh
        ' 4-character code appears, which Button4_Click compares with TextBox1. The sound plays
        ' only while the mute setting is False.
        If ProgressBar3.Value >= 1800 Then
            paychecktimer.Enabled = False
            authorizepanel.Visible = True
            authorize.Text = GenerateRandomString(4, True)
            If My.Settings.mute = False Then
                My.Computer.Audio.Play(My.Resources.bitcointransfer, AudioPlayMode.Background)
            End If
        Else
            ' The labels hold numbers as text, and VB converts them implicitly for the comparison
            ' and arithmetic, so they must always contain numeric text or the conversion throws.
            If second.Text <= 0 Then
                ' The decrement below still runs in the same tick after this reset, so the label
                ' shows 59 when the minute rolls over.
                second.Text = 60
                ' Minutes are only decremented here. The end of the countdown is decided by
                ' ProgressBar3 reaching 1800, not by minute reaching zero. From 30:00, the first
                ' tick gives 29:59, tick 60 gives 29:00 and tick 1800 gives 0:00, so the labels
                ' and the bar finish together.
                minute.Text -= 1
            End If

            second.Text -= 1
            ' Both maxima are set before the increment, so Value never goes past Maximum. A
            ' ProgressBar throws ArgumentOutOfRangeException if Value is set above Maximum.
            marketactivity.ProgressBar1.Maximum = 1800
            ProgressBar3.Maximum = 1800
            ProgressBar3.Value += 1
        End If

        ' This runs on both branches, so the mirror form and the settings also get the final
        ' values on the tick that stops the timer.
        marketactivity.ProgressBar1.Value = ProgressBar3.Value
        marketactivity.minute.Text = minute.Text
        marketactivity.second.Text = second.Text

        ' The setting values are refreshed on every tick but not saved here. They reach disk when
        ' settings are saved, for example by My.Settings.Save in Button5_Click_1.
        My.Settings.moneyminute = minute.Text
        My.Settings.moneysecond = second.Text
        My.Settings.moneyprogress = ProgressBar3.Value
    End Sub

    ''' <summary>
    ''' Claims the paycheck once authorizepanel is showing.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' This is an exact, case-sensitive string match. On a wrong entry a new code replaces the
        ' old one, so each retry must match a freshly generated code.
        If TextBox1.Text = authorize.Text Then
            authorizepanel.Visible = False
            ProgressBar3.Value = 0
            ' Balance and statement are changed in settings only. Nothing here calls Save, and the
            ' marketactivity label is refreshed to the new balance.
            My.Settings.bankbalance += 100
            My.Settings.statements.Add("Transfer of $100 to your account.")
            marketactivity.moneybalance.Text = My.Settings.bankbalance.ToString
            ' 30 minutes at one tick per second equals the 1800 steps of ProgressBar3. Second 0
            ' triggers the rollover on the first tick, giving 29:59.
            minute.Text = 30
            second.Text = 0
            paychecktimer.Enabled = True
            ' The box is cleared on both paths so the next attempt starts empty.
            TextBox1.Clear()
        Else
            TextBox1.Clear()
            authorize.Text = GenerateRandomString(4, True)
        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        jackpot.Show()
    End Sub

    ''' <summary>
    ''' Each case handler follows the same order: click sound, inventory check, recording the
    ''' selection, clearpreview, filling the preview slots, then showing lootpreview. A count of
    ''' zero or below shows an error and leaves the previous selection untouched.
    ''' </summary>
    Private Sub PictureBox82_Click(sender As Object, e As EventArgs) Handles PictureBox82.Click
        buttonclicksound()
        If My.Settings.shadowcases <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedcase.BackgroundImage = My.Resources.shadowcase
        ' Selecting the shadow case sets only caseselected. A shadow key must be chosen separately
        ' through PictureBox96.
        currentcase = "shadowcase"
        caseselected = True

        ' Cases fill different numbers of slots (17 here, 13 for cache, 6 for inferno, 15 for the
        ' rest), so any slot past this case's count keeps whatever clearpreview left in it.
        clearpreview()

        preview1.BackgroundImage = My.Resources.shadow_1
        preview2.BackgroundImage = My.Resources.shadow_2
        preview3.BackgroundImage = My.Resources.shadow_3
        preview4.BackgroundImage = My.Resources.shadow_4
        preview5.BackgroundImage = My.Resources.shadow_5
        preview6.BackgroundImage = My.Resources.shadow_6
        preview7.BackgroundImage = My.Resources.shadow_7
        preview8.BackgroundImage = My.Resources.shadow_8
        preview9.BackgroundImage = My.Resources.shadow_9
        preview10.BackgroundImage = My.Resources.shadow_10
        preview11.BackgroundImage = My.Resources.shadow_11
        preview12.BackgroundImage = My.Resources.shadow_12
        preview13.BackgroundImage = My.Resources.shadow_13
        preview14.BackgroundImage = My.Resources.shadow_14
        preview15.BackgroundImage = My.Resources.shadow_15
        preview16.BackgroundImage = My.Resources.shadow_16
        preview17.BackgroundImage = My.Resources.shadow_17

        ' Showing the preview here means it only appears after a case has passed the inventory
        ' check.
        If lootpreview.Visible = False Then
            lootpreview.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Selects a key only. It checks the shadowkey count but does not change the preview or the
    ''' case selection.
    ''' </summary>
    Private Sub PictureBox96_Click(sender As Object, e As EventArgs) Handles PictureBox96.Click
        buttonclicksound()
        If My.Settings.shadowkey <= 0 Then
            MsgBox("Insufficient keys!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedkey.BackgroundImage = My.Resources.shadowkey
        currentkey = "shadowkey"
        keyselected = True
    End Sub

    ''' <summary>
    ''' Package handlers store the same name as the settings counter they check in currentcase. They
    ''' also set keyselected themselves, so no key click is needed for packages.
    ''' </summary>
    Private Sub PictureBox89_Click(sender As Object, e As EventArgs) Handles PictureBox89.Click
        buttonclicksound()
        If My.Settings.packagecache <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedcase.BackgroundImage = My.Resources.cache
        currentcase = "packagecache"
        caseselected = True
        ' Marks the key requirement as met together with the case.
        keyselected = True

        clearpreview()

        preview1.BackgroundImage = My.Resources.cache_1
        preview2.BackgroundImage = My.Resources.cache_2
        preview3.BackgroundImage = My.Resources.cache_3
        preview4.BackgroundImage = My.Resources.cache_4
        preview5.BackgroundImage = My.Resources.cache_5
        preview6.BackgroundImage = My.Resources.cache_6
        preview7.BackgroundImage = My.Resources.cache_7
        preview8.BackgroundImage = My.Resources.cache_8
        preview9.BackgroundImage = My.Resources.cache_9
        preview10.BackgroundImage = My.Resources.cache_10
        preview11.BackgroundImage = My.Resources.cache_11
        preview12.BackgroundImage = My.Resources.cache_12
        preview13.BackgroundImage = My.Resources.cache_13

        If lootpreview.Visible = False Then
            lootpreview.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' Same steps as the cache handler, with the cobblestone counter and 15 preview slots.
    ''' </summary>
    Private Sub PictureBox90_Click(sender As Object, e As EventArgs) Handles PictureBox90.Click
        buttonclicksound()
        If My.Settings.packagecobble <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedcase.BackgroundImage = My.Resources.cobblestone
        currentcase = "packagecobble"
        caseselected = True
        keyselected = True

        clearpreview()

        preview1.BackgroundImage = My.Resources.cobblestone_1
        preview2.BackgroundImage = My.Resources.cobblestone_2
        preview3.BackgroundImage = My.Resources.cobblestone_3
        preview4.BackgroundImage = My.Resources.cobblestone_4
        preview5.BackgroundImage = My.Resources.cobblestone_5
        preview6.BackgroundImage = My.Resources.cobblestone_6
        preview7.BackgroundImage = My.Resources.cobblestone_7
        preview8.BackgroundImage = My.Resources.cobblestone_8
        preview9.BackgroundImage = My.Resources.cobblestone_9
        preview10.BackgroundImage = My.Resources.cobblestone_10
        preview11.BackgroundImage = My.Resources.cobblestone_11
        preview12.BackgroundImage = My.Resources.cobblestone_12
        preview13.BackgroundImage = My.Resources.cobblestone_13
        preview14.BackgroundImage = My.Resources.cobblestone_14
        preview15.BackgroundImage = My.Resources.cobblestone_15


        If lootpreview.Visible = False Then
            lootpreview.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps, using the dust2 counter and 15 slots.
    ''' </summary>
    Private Sub PictureBox91_Click(sender As Object, e As EventArgs) Handles PictureBox91.Click
        buttonclicksound()
        If My.Settings.packagedust2 <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedcase.BackgroundImage = My.Resources.dust2
        currentcase = "packagedust2"
        caseselected = True
        keyselected = True

        clearpreview()

        preview1.BackgroundImage = My.Resources.dust2_1
        preview2.BackgroundImage = My.Resources.dust2_2
        preview3.BackgroundImage = My.Resources.dust2_3
        preview4.BackgroundImage = My.Resources.dust2_4
        preview5.BackgroundImage = My.Resources.dust2_5
        preview6.BackgroundImage = My.Resources.dust2_6
        preview7.BackgroundImage = My.Resources.dust2_7
        preview8.BackgroundImage = My.Resources.dust2_8
        preview9.BackgroundImage = My.Resources.dust2_9
        preview10.BackgroundImage = My.Resources.dust2_10
        preview11.BackgroundImage = My.Resources.dust2_11
        preview12.BackgroundImage = My.Resources.dust2_12
        preview13.BackgroundImage = My.Resources.dust2_13
        preview14.BackgroundImage = My.Resources.dust2_14
        preview15.BackgroundImage = My.Resources.dust2_15


        If lootpreview.Visible = False Then
            lootpreview.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps, but only 6 slots are filled. Slots 7 onward stay as clearpreview left them.
    ''' </summary>
    Private Sub PictureBox92_Click(sender As Object, e As EventArgs) Handles PictureBox92.Click
        buttonclicksound()
        If My.Settings.packageinferno <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedcase.BackgroundImage = My.Resources.inferno
        currentcase = "packageinferno"
        caseselected = True
        keyselected = True

        clearpreview()

        preview1.BackgroundImage = My.Resources.inferno_1
        preview2.BackgroundImage = My.Resources.inferno_2
        preview3.BackgroundImage = My.Resources.inferno_3
        preview4.BackgroundImage = My.Resources.inferno_4
        preview5.BackgroundImage = My.Resources.inferno_5
        preview6.BackgroundImage = My.Resources.inferno_6

        If lootpreview.Visible = False Then
            lootpreview.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps, using the mirage counter and 15 slots.
    ''' </summary>
    Private Sub PictureBox93_Click(sender As Object, e As EventArgs) Handles PictureBox93.Click
        buttonclicksound()
        If My.Settings.packagemirage <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedcase.BackgroundImage = My.Resources.mirage
        currentcase = "packagemirage"
        caseselected = True
        keyselected = True

        clearpreview()

        preview1.BackgroundImage = My.Resources.mirage_1
        preview2.BackgroundImage = My.Resources.mirage_2
        preview3.BackgroundImage = My.Resources.mirage_3
        preview4.BackgroundImage = My.Resources.mirage_4
        preview5.BackgroundImage = My.Resources.mirage_5
        preview6.BackgroundImage = My.Resources.mirage_6
        preview7.BackgroundImage = My.Resources.mirage_7
        preview8.BackgroundImage = My.Resources.mirage_8
        preview9.BackgroundImage = My.Resources.mirage_9
        preview10.BackgroundImage = My.Resources.mirage_10
        preview11.BackgroundImage = My.Resources.mirage_11
        preview12.BackgroundImage = My.Resources.mirage_12
        preview13.BackgroundImage = My.Resources.mirage_13
        preview14.BackgroundImage = My.Resources.mirage_14
        preview15.BackgroundImage = My.Resources.mirage_15

        If lootpreview.Visible = False Then
            lootpreview.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps, using the overpass counter and 15 slots.
    ''' </summary>
    Private Sub PictureBox94_Click(sender As Object, e As EventArgs) Handles PictureBox94.Click
        buttonclicksound()
        If My.Settings.packageoverpass <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedcase.BackgroundImage = My.Resources.overpass
        currentcase = "packageoverpass"
        caseselected = True
        keyselected = True

        clearpreview()

        preview1.BackgroundImage = My.Resources.overpass_1
        preview2.BackgroundImage = My.Resources.overpass_2
        preview3.BackgroundImage = My.Resources.overpass_3
        preview4.BackgroundImage = My.Resources.overpass_4
        preview5.BackgroundImage = My.Resources.overpass_5
        preview6.BackgroundImage = My.Resources.overpass_6
        preview7.BackgroundImage = My.Resources.overpass_7
        preview8.BackgroundImage = My.Resources.overpass_8
        preview9.BackgroundImage = My.Resources.overpass_9
        preview10.BackgroundImage = My.Resources.overpass_10
        preview11.BackgroundImage = My.Resources.overpass_11
        preview12.BackgroundImage = My.Resources.overpass_12
        preview13.BackgroundImage = My.Resources.overpass_13
        preview14.BackgroundImage = My.Resources.overpass_14
        preview15.BackgroundImage = My.Resources.overpass_15

        If lootpreview.Visible = False Then
            lootpreview.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps, using the train counter and 15 slots.
    ''' </summary>
    Private Sub PictureBox95_Click(sender As Object, e As EventArgs) Handles PictureBox95.Click
        buttonclicksound()
        If My.Settings.packagetrain <= 0 Then
            MsgBox("Insufficient cases!", MsgBoxStyle.Critical, "GO Case Simulator")
            Exit Sub
        End If
        selectedcase.BackgroundImage = My.Resources.train
        currentcase = "packagetrain"
        caseselected = True
        keyselected = True

        clearpreview()

        preview1.BackgroundImage = My.Resources.train_1
        preview2.BackgroundImage = My.Resources.train_2
        preview3.BackgroundImage = My.Resources.train_3
        preview4.BackgroundImage = My.Resources.train_4
        preview5.BackgroundImage = My.Resources.train_5
        preview6.BackgroundImage = My.Resources.train_6
        preview7.BackgroundImage = My.Resources.train_7
        preview8.BackgroundImage = My.Resources.train_8
        preview9.BackgroundImage = My.Resources.train_9
        preview10.BackgroundImage = My.Resources.train_10
        preview11.BackgroundImage = My.Resources.train_11
        preview12.BackgroundImage = My.Resources.train_12
        preview13.BackgroundImage = My.Resources.train_13
        preview14.BackgroundImage = My.Resources.train_14
        preview15.BackgroundImage = My.Resources.train_15

        If lootpreview.Visible = False Then
            lootpreview.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' These handlers set only the tooltip title, and each one overwrites the title whenever the
    ''' mouse enters a different case picture.
    ''' </summary>
    Private Sub PictureBox82_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox82.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #80"
    End Sub

    Private Sub PictureBox89_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox89.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #78"
    End Sub

    Private Sub PictureBox90_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox90.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #76"
    End Sub

    Private Sub PictureBox91_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox91.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #73"
    End Sub

    Private Sub PictureBox92_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox92.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #75"
    End Sub

    Private Sub PictureBox93_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox93.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #74"
    End Sub

    Private Sub PictureBox94_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox94.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #77"
    End Sub

    Private Sub PictureBox95_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox95.MouseEnter
        ToolTip1.ToolTipTitle = "Container Series #79"
    End Sub


    ''' <summary>
    ''' The progress is saved to the setting before the increment, so the stored value is one step
    ''' behind the bar after each counting tick.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        My.Settings.dropprogress = ProgressBar4.Value
        ' This is the drop cooldown. Button5 stays disabled until the bar reaches packagedroptime.
        ' ProgressBar4.Maximum must be at least packagedroptime, or the increment would throw
        ' before the end is reached.
        If ProgressBar4.Value < packagedroptime Then
            Button5.Enabled = False
            ProgressBar4.Value += 1
        ElseIf ProgressBar4.Value >= packagedroptime Then
            Button5.Enabled = True
            Timer3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each claim rolls once, adds at most one package to inventory, refreshes that package's count
    ''' label and then restarts the cooldown.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click

        ' The branches below cover 1 through 2000 in ascending order, and the first bound that
        ' holds wins. Of the 2000 values, 100 give cobblestone (5%), and cache, dust2, inferno,
        ' mirage, overpass and train get 200 each (10% each). The remaining 700 (35%) give no
        ' drop. For example, a roll of 250 fails the 100 test and lands on cache.
        Dim randomitem As Integer = RND.Next(1, 2001)

        If randomitem <= 100 Then
            My.Settings.packagecobble += 1
            ' The count is assigned to the label through implicit conversion to text.
            Label61.Text = My.Settings.packagecobble
            MsgBox("Recieved: ESL One Cologne 2015 Cobblestone Souvenir Package", MsgBoxStyle.OkOnly, "CS:GO Case Simulator")

        ElseIf randomitem <= 300 Then
            My.Settings.packagecache += 1
            Label59.Text = My.Settings.packagecache
            MsgBox("Recieved: ESL One Cologne 2015 Cache Souvenir Package", MsgBoxStyle.OkOnly, "CS:GO Case Simulator")

        ElseIf randomitem <= 500 Then
            My.Settings.packagedust2 += 1
            Label63.Text = My.Settings.packagedust2
            MsgBox("Recieved: ESL One Cologne 2015 Dust 2 Souvenir Package", MsgBoxStyle.OkOnly, "CS:GO Case Simulator")

        ElseIf randomitem <= 700 Then
            My.Settings.packageinferno += 1
            Label65.Text = My.Settings.packageinferno
            MsgBox("Recieved: ESL One Cologne 2015 Inferno Souvenir Package", MsgBoxStyle.OkOnly, "CS:GO Case Simulator")

        ElseIf randomitem <= 900 Then
            My.Settings.packagemirage += 1
            Label67.Text = My.Settings.packagemirage
            MsgBox("Recieved: ESL One Cologne 2015 Mirage Souvenir Package", MsgBoxStyle.OkOnly, "CS:GO Case Simulator")

        ElseIf randomitem <= 1100 Then
            My.Settings.packageoverpass += 1
            Label69.Text = My.Settings.packageoverpass
            MsgBox("Recieved: ESL One Cologne 2015 Overpass Souvenir Package", MsgBoxStyle.OkOnly, "CS:GO Case Simulator")

        ElseIf randomitem <= 1300 Then
            My.Settings.packagetrain += 1
            Label71.Text = My.Settings.packagetrain
            MsgBox("Recieved: ESL One Cologne 2015 Train Souvenir Package", MsgBoxStyle.OkOnly, "CS:GO Case Simulator")

        ElseIf randomitem <= 2000 Then
            MsgBox("No drop this time. Try again!", MsgBoxStyle.OkOnly, "CS:GO Case Simulator")
        End If

        ' These steps run after every outcome, including no drop. The button is disabled and the
        ' bar reset before Timer3 restarts, so the first tick counts from 0.
        Button5.Enabled = False
        ProgressBar4.Value = 0
        Timer3.Enabled = True
        ' Saves every setting, including the package counts and any paycheck or balance values
        ' changed since the last save.
        My.Settings.Save()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs if disposing the components
        ' throws.
        Try
            ' Components are disposed only on an explicit Dispose call, not when disposing is
            ' False, and only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
