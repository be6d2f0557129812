Imports casesimulator

Public Class StartTests
    <Fact>
    Public Sub SavedProfileAndCountsShowOnStart()
        Game(Sub()
                 ' Every value is set before Start, which reads them from Settings.
                 Settings.name = "Gabe"
                 Settings.level = 5
                 Settings.gocase1 = 3
                 Settings.gokey = 2
                 Settings.inventory.Add("cache_5,Factory New")
                 Dim main = Start()
                 Assert.Equal("Gabe", main.username.Text)
                 Assert.Equal("5", main.ranklabel.Text)
                 ' Level 5 is expected to show "Corporal Rank".
                 Assert.Equal("Corporal Rank", main.ranktitle.Text)
                 ' Label13 shows the gocase1 count and Label6 the gokey count.
                 Assert.Equal("3", main.Label13.Text)
                 Assert.Equal("2", main.Label6.Text)
                 Assert.Equal(1, main.ListBox1.Items.Count)
                 Assert.Equal(1, main.inventorypanel.Controls.Count)
                 Assert.True(Forms.cheatconsole.Visible)
                 ' Start must clear the first-run flag.
                 Assert.False(Settings.firstime)
             End Sub)
    End Sub
End Class
