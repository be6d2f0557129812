Imports casesimulator

''' <summary>The cheat console.</summary>
Public Class ConsoleTests
    ''' <summary>
    ''' Sets the command text and clicks through PerformClick, so the console's own Button1 handler
    ''' runs as it does when a player submits a command.
    ''' </summary>
    Private Shared Sub Enter(console As cheatconsole, command As String)
        console.TextBox2.Text = command
        console.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub CheatsNeedSvCheatsThenImpulseAddsPointsAndResetallResets()
        Game(Sub()
                 Dim main = Start()
                 Dim console = Forms.cheatconsole
                 ' Game has just reset the settings, so points are 0 and cheats are off. Impulse
                 ' 101 must be refused until sv_cheats 1 is entered.
                 Enter(console, "impulse 101")
                 Assert.Contains("Unknown command: impulse 101", console.TextBox1.Text)
                 Assert.Equal(0.0, Settings.points)

                 Enter(console, "sv_cheats 1")
                 Enter(console, "impulse 101")
                 Assert.Equal(5000.0, Settings.points)
                 Assert.Equal(FormatNumber(5000, 2), Forms.marketplace.gopoints.Text)
                 Enter(console, "noclip")
                 Assert.EndsWith("Unknown command: noclip" & vbCrLf, console.TextBox1.Text)

                 ' A nonzero case count lets the test see that resetall also clears containers,
                 ' sets firstime and hides the main window.
                 Settings.gocase1 = 7
                 Enter(console, "resetall")
                 Assert.Equal(0.0, Settings.points)
                 Assert.Equal(0, Settings.gocase1)
                 Assert.True(Settings.firstime)
                 Assert.False(main.Visible)
             End Sub)
    End Sub
End Class
