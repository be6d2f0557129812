Imports casesimulator

''' <summary>The main window's timers and controls.</summary>
Public Class MainWindowTests
    <Fact>
    Public Sub SouvenirDropFillsThenClaimDrawsAndRestarts()
        Game(Sub()
                 Dim main = Start()
                 ' 301 ticks: the bar is expected to hold at 300, with the timer stopped and
                 ' Button5 enabled by then.
                 For tick = 1 To 301
                     Raise(main.Timer3, "OnTick")
                 Next
                 Assert.Equal(300, main.ProgressBar4.Value)
                 Assert.True(main.Button5.Enabled)
                 Assert.False(main.Timer3.Enabled)
                 ' Answer starts before the click so that it catches the single message box the
                 ' claim shows.
                 Dim messages = Answer()
                 main.Button5.PerformClick()
                 ' The seven package settings sum to 1 when the message starts with "Recieved" and
                 ' to 0 otherwise. The counts on the labels must agree with that sum.
                 Dim packages = Settings.packagecache + Settings.packagecobble + Settings.packagedust2 + Settings.packageinferno + Settings.packagemirage + Settings.packageoverpass + Settings.packagetrain
                 Assert.Single(messages)
                 Assert.Equal(If(messages(0).StartsWith("Recieved"), 1, 0), packages)
                 Assert.Equal(packages, CInt(main.Label59.Text) + CInt(main.Label61.Text) + CInt(main.Label63.Text) + CInt(main.Label65.Text) + CInt(main.Label67.Text) + CInt(main.Label69.Text) + CInt(main.Label71.Text))
                 ' Claiming restarts the drop: the bar is empty, the button disabled and Timer3
                 ' running again.
                 Assert.Equal(0, main.ProgressBar4.Value)
                 Assert.False(main.Button5.Enabled)
                 Assert.True(main.Timer3.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub PaycheckNeedsTheShownCode()
        Game(Sub()
                 ' These values put the countdown at its end, so one tick opens the authorize
                 ' panel, as tick 1801 does in the next test.
                 Settings.moneyprogress = 1800
                 Settings.moneysecond = 58
                 Dim main = Start()
                 Raise(main.paychecktimer, "OnTick")
                 Assert.True(main.authorizepanel.Visible)
                 ' The code that must be typed is the four characters shown in authorize.
                 Dim code = main.authorize.Text
                 Assert.Equal(4, code.Length)

                 ' A wrong entry draws a new code, keeps the default 500 balance and leaves the
                 ' panel open.
                 main.TextBox1.Text = "????"
                 main.Button4.PerformClick()
                 Assert.NotEqual(code, main.authorize.Text)
                 Assert.Equal(500.0, Settings.bankbalance)
                 Assert.True(main.authorizepanel.Visible)

                 ' The right code adds 100 and writes one statement. It closes the panel and
                 ' restarts the countdown at 30:0 with an empty bar.
                 main.TextBox1.Text = main.authorize.Text
                 main.Button4.PerformClick()
                 Assert.Equal(600.0, Settings.bankbalance)
                 Assert.Equal({"Transfer of $100 to your account."}, Settings.statements.Cast(Of String))
                 Assert.Equal("600", Forms.marketactivity.moneybalance.Text)
                 Assert.False(main.authorizepanel.Visible)
                 Assert.Equal(0, main.ProgressBar3.Value)
                 Assert.Equal("30:0", main.minute.Text & ":" & main.second.Text)
                 Assert.True(main.paychecktimer.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub PaycheckCountdownRunsFromThirtyMinutesToZeroWithTheBar()
        Game(Sub()
                 Dim main = Start()
                 ' The first tick shows 29:59. After 1800 ticks in all, the clock reads 0:0 and
                 ' the bar is full at 1800, and the panel opens only on tick 1801, which also
                 ' zeroes marketactivity's clock.
                 Raise(main.paychecktimer, "OnTick")
                 Assert.Equal("29:59", main.minute.Text & ":" & main.second.Text)
                 For tick = 2 To 1800
                     Raise(main.paychecktimer, "OnTick")
                 Next
                 Assert.Equal("0:0", main.minute.Text & ":" & main.second.Text)
                 Assert.Equal(1800, main.ProgressBar3.Value)
                 Assert.False(main.authorizepanel.Visible)
                 Raise(main.paychecktimer, "OnTick")
                 Assert.True(main.authorizepanel.Visible)
                 Assert.Equal("0:0", Forms.marketactivity.minute.Text & ":" & Forms.marketactivity.second.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub XpPastTheNeedRaisesTheLevelAndRank()
        Game(Sub()
                 Settings.level = 4
                 Dim main = Start()
                 Assert.Equal("Private Rank", main.ranktitle.Text)
                 ' 130 XP at level 4 moves to level 5 with 30 left over and a new need of 130.
                 ' Since 30 / 130 is 23.1 percent, the bar shows 23.
                 main.xp = 130
                 Raise(main.xptimer, "OnTick")
                 Assert.Equal(5, Settings.level)
                 Assert.Equal(30, Settings.xp)
                 Assert.Equal(130, Settings.xpneeded)
                 Assert.Equal("Corporal Rank", main.ranktitle.Text)
                 Assert.Equal("Csgo_profile_rank_level5", main.rankicon.BackgroundImage.Tag)
                 Assert.Equal(23, main.ProgressBar2.Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub LevelFortyStopsXpWithTheBarFullAndItsPopupShown()
        Game(Sub()
                 Settings.level = 39
                 Dim main = Start()
                 ' Reaching the need at level 39 gives level 40. That sets maxlevel, stops xptimer
                 ' and fills the bar. The next cheevotimer tick names the level achievement, and a
                 ' cheevoboxtimer tick shows its popup.
                 main.xp = Settings.xpneeded
                 Raise(main.xptimer, "OnTick")
                 Assert.Equal(40, Settings.level)
                 Assert.True(Settings.maxlevel)
                 Assert.False(main.xptimer.Enabled)
                 Assert.Equal("Global General Rank", main.ranktitle.Text)
                 Assert.Equal(100, main.ProgressBar2.Value)
                 Raise(main.cheevotimer, "OnTick")
                 Assert.Equal("Mad Max (Level)", main.cheevotitle.Text)
                 Raise(main.cheevoboxtimer, "OnTick")
                 Assert.True(main.cheevobox.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub AchievementIsAwardedOnceWithItsPopup()
        Game(Sub()
                 ' 500 cases earns the award and 1000 points on top of 1. A second tick must add
                 ' nothing, so the award is paid once.
                 Settings.numberofcases = 500
                 Settings.points = 1
                 Dim main = Start()
                 Raise(main.cheevotimer, "OnTick")
                 Assert.True(Settings.cheevo7)
                 Assert.Equal(1001.0, Settings.points)
                 Assert.True(main.cheevobox.Visible)
                 Assert.Equal("HL3 Funded", main.cheevotitle.Text)
                 Raise(main.cheevotimer, "OnTick")
                 Assert.Equal(1001.0, Settings.points)
             End Sub)
    End Sub

    <Fact>
    Public Sub InventoryFilterSwitchesPanelsAndLaysOutFiveARow()
        Game(Sub()
                 ' Six items lay out five to a row, 117 pixels apart. Index 4 ends the first row
                 ' at (468, 0), and index 5 starts the next row at (0, 117).
                 For item = 1 To 6
                     Settings.inventory.Add("cache_" & item & ",Field-Tested")
                 Next
                 Dim main = Start()
                 Assert.Equal(6, main.inventorypanel.Controls.Count)
                 Dim sixth = main.inventorypanel.Controls(5)
                 Assert.Equal("cache_6", sixth.Name)
                 Assert.Equal(New Point(0, 117), sixth.Location)
                 Assert.Equal(New Point(4 * 117, 0), main.inventorypanel.Controls(4).Location)
                 main.ComboBox1.SelectedItem = "Cases and Keys"
                 Assert.True(main.caseandkeypanel.Visible)
                 Assert.False(main.inventorypanel.Visible)
                 main.ComboBox1.SelectedItem = "Guns"
                 Assert.True(main.inventorypanel.Visible)
                 Assert.False(main.caseandkeypanel.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub DebugControlsSetTheDropOddsAndTheWalletText()
        Game(Sub()
                 Dim main = Start()
                 ' The odds field is private with no control showing it, so Field reads it after
                 ' debugbutton takes the typed 500.
                 Assert.Equal("1000", main.debugchance.Text)
                 main.debugchance.Text = "500"
                 Raise(main.debugbutton)
                 Assert.Equal(500, Field(main, "overallchancedrop"))
                 ' Button24 puts 9000000 in the marketplace wallet text.
                 Raise(main.Button24)
                 Assert.Equal("9000000", Forms.marketplace.gopoints.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Game(Sub()
                 Dim main = Start()
                 ' The exit picture must hide the main window.
                 Raise(main.PictureBox76)
                 Assert.False(main.Visible)
             End Sub)
    End Sub
End Class
