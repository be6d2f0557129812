Imports casesimulator

''' <summary>Choosing a case and a key on the main window.</summary>
Public Class SelectionTests
    ''' <summary>Starts the game and shows the cases and keys, as a player does before choosing.</summary>
    Private Shared Function Shelf() As Form1
        Dim main = Start()
        ' The shelf choice must be set before any case or key tile is clicked.
        main.ComboBox1.SelectedItem = "Cases and Keys"
        Return main
    End Function

    <Fact>
    Public Sub CaseWithNoneLeftIsRefusedAndNothingSelected()
        Game(Sub()
                 Dim main = Shelf()
                 ' Messages are collected from this point on, before the click that shows the
                 ' refusal. The assertion then expects exactly one message.
                 Dim messages = Answer()
                 Raise(main.PictureBox68)
                 Assert.Equal({"Insufficient cases!"}, messages)
                 Assert.Null(main.selectedcase.BackgroundImage)
                 ' The tick is raised by hand. After a refused case it must leave the unlocking
                 ' panel hidden.
                 Raise(main.Timer2, "OnTick")
                 Assert.False(main.unlockingpanel.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub MatchingPairOpensTheUnlockingPanel()
        Game(Sub()
                 ' Counts are set before Shelf starts the game, because Start reads them from
                 ' Settings.
                 Settings.gocase1 = 1
                 Settings.gokey = 1
                 Dim main = Shelf()
                 Raise(main.PictureBox68)
                 Raise(main.PictureBox60)
                 ' The image Tag names the chosen item. A missing image would throw here rather
                 ' than fail the assertion.
                 Assert.Equal("gocase1", main.selectedcase.BackgroundImage.Tag)
                 Raise(main.Timer2, "OnTick")
                 Assert.True(main.unlockingpanel.Visible)
                 Assert.True(main.lootpreview.Visible)
                 ' Timer2 turns itself off once the panel opens, so the pair is checked on one
                 ' tick only.
                 Assert.False(main.Timer2.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub WrongPairIsRefusedAndBothCleared()
        Game(Sub()
                 Settings.gocase1 = 1
                 ' gocase1 paired with shadowkey is a mismatch. Both clicks are accepted, and the
                 ' refusal comes only on the tick.
                 Settings.shadowkey = 1
                 Dim main = Shelf()
                 Raise(main.PictureBox68)
                 Raise(main.PictureBox96)
                 Assert.Equal("shadowkey", main.selectedkey.BackgroundImage.Tag)
                 Dim messages = Answer()
                 Raise(main.Timer2, "OnTick")
                 ' The refusal arrives after Raise returns, so the test pumps until one message
                 ' has been recorded.
                 Pump(Function() messages.Count > 0)
                 Assert.Equal("Wrong key/case selected!", messages(0))
                 Assert.Null(main.selectedcase.BackgroundImage)
                 Assert.Null(main.selectedkey.BackgroundImage)
                 Assert.False(main.unlockingpanel.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub SouvenirPackageNeedsNoKey()
        Game(Sub()
                 ' Only the package count is set and only one tile is clicked. A single tick opens
                 ' the panel with no key selected.
                 Settings.packagedust2 = 1
                 Dim main = Shelf()
                 Raise(main.PictureBox91)
                 Assert.Equal("dust2", main.selectedcase.BackgroundImage.Tag)
                 Raise(main.Timer2, "OnTick")
                 Assert.True(main.unlockingpanel.Visible)
             End Sub)
    End Sub
End Class
