Imports casesimulator

''' <summary>The options and the achievements screen.</summary>
Public Class OptionsTests
    <Fact>
    Public Sub UsernameMuteAndMusicHoldAfterARestart()
        Game(Sub()
                 Settings.numberofcases = 12
                 Dim main = Start()
                 ' Button25 opens Options, whose Label23 shows the number of cases opened.
                 main.Button25.PerformClick()
                 Dim options = Forms.Options
                 Assert.Equal("12", options.Label23.Text)
                 options.TextBox1.Text = "Newname"
                 options.Button1.PerformClick()
                 Assert.Equal("Newname", main.username.Text)
                 options.CheckBox1.Checked = True
                 options.CheckBox2.Checked = True
                 ' The first game ends by closing the main window. Reload then reads the saved
                 ' settings back, and fresh:=False skips the reset so the second game starts from
                 ' them.
                 main.Close()
             End Sub)
        Settings.Reload()
        Game(Sub()
                 Dim main = Start()
                 Assert.Equal("Newname", main.username.Text)
                 Assert.True(Settings.mute)
                 ' With music turned on, the player's Movie address carries autoplay=1.
                 Assert.Contains("autoplay=1", main.AxShockwaveFlash1.Movie)
                 main.Button25.PerformClick()
                 Assert.True(Forms.Options.CheckBox1.Checked)
             End Sub, fresh:=False)
    End Sub

    <Fact>
    Public Sub AwardsShowUnlockedAndLockedPictures()
        Game(Sub()
                 ' Only cheevo3 is unlocked. Every other picture is expected to show its locked
                 ' resource, named through the Tag that NamedResources sets.
                 Settings.cheevo3 = True
                 Dim main = Start()
                 main.Button3.PerformClick()
                 Dim awards = Forms.awards
                 Assert.Equal("cheevo3", awards.cheevo3pic.BackgroundImage.Tag)
                 Assert.Equal("So what?", awards.cheevo3title.Text)
                 Assert.Equal("lockedcheevo1", awards.cheevo1pic.BackgroundImage.Tag)
                 Assert.Equal("cheevo4locked", awards.cheevo4pic.BackgroundImage.Tag)
                 Assert.Equal("Csgo_ranklevel40locked", awards.cheevo9pic.BackgroundImage.Tag)
             End Sub)
    End Sub
End Class
