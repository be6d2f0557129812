Imports casesimulator

''' <summary>Opening a container, its drop sound, XP and the grade counters.</summary>
Public Class ContainerTests
    ''' <summary>Each container: its setting, its picture, and its key's setting and picture (none for a package).</summary>
    Private Shared ReadOnly containers As String(,) = {
        {"gocase1", "PictureBox68", "gokey", "PictureBox60"}, {"gocase2", "PictureBox69", "gokey", "PictureBox60"},
        {"gocase3", "PictureBox70", "gokey", "PictureBox60"}, {"bravocase", "PictureBox74", "gokey", "PictureBox60"},
        {"vanguardcase", "PictureBox77", "vanguardkey", "PictureBox78"}, {"esports2013", "PictureBox65", "esportskey", "PictureBox64"},
        {"esportswinter", "PictureBox66", "esportskey", "PictureBox64"}, {"esports2014", "PictureBox67", "esportskey", "PictureBox64"},
        {"huntsmancase", "PictureBox71", "huntsmankey", "PictureBox61"}, {"phoenixcase", "PictureBox72", "phoenixkey", "PictureBox62"},
        {"wintercase", "PictureBox73", "winterkey", "PictureBox63"}, {"breakoutcase", "PictureBox75", "breakoutkey", "PictureBox59"},
        {"chromacase", "PictureBox80", "chromakey", "PictureBox79"}, {"chroma2case", "PictureBox84", "chroma2key", "PictureBox86"},
        {"falchioncase", "PictureBox85", "falchionkey", "PictureBox87"}, {"shadowcases", "PictureBox82", "shadowkey", "PictureBox96"},
        {"packagecache", "PictureBox89", Nothing, Nothing}, {"packagecobble", "PictureBox90", Nothing, Nothing},
        {"packagedust2", "PictureBox91", Nothing, Nothing}, {"packageinferno", "PictureBox92", Nothing, Nothing},
        {"packagemirage", "PictureBox93", Nothing, Nothing}, {"packageoverpass", "PictureBox94", Nothing, Nothing},
        {"packagetrain", "PictureBox95", Nothing, Nothing}}

    ''' <summary>
    ''' Each opening or grading is expected to raise exactly one of these five grade counters, so
    ''' tests compare this sum rather than guessing which grade was drawn.
    ''' </summary>
    Private Shared Function Counters() As Integer
        Return Settings.milspecs + Settings.restricteds + Settings.classifieds + Settings.coverts + Settings.knivez
    End Function

    ''' <summary>
    ''' Opens container i as a player does: its picture, its key, the unlocking panel, Use Key,
    ''' the reel until it stops (from spin steps before its end, when given), and back (the back
    ''' arrow unless given). Checks the count, the new inventory entry, its picture and the XP it
    ''' gave.
    ''' </summary>
    Private Shared Sub Open(main As Form1, i As Integer, Optional spin As Integer = 0, Optional back As Control = Nothing)
        ' Takes a snapshot before opening: the container's count (read through its setting name),
        ' the inventory length, Form1's xp and the level. The checks afterwards compare against
        ' these values.
        Dim left As Integer = Settings(containers(i, 0))
        Dim entries As Integer = Settings.inventory.Count
        Dim xp As Integer = main.xp
        Dim level As Integer = Settings.level
        ' The "Cases and Keys" filter shows caseandkeypanel, where the container and key pictures
        ' live.
        main.ComboBox1.SelectedItem = "Cases and Keys"
        ' Controls.Find with True searches nested children. Index 0 throws if a name in the table
        ' matches no control.
        Raise(main.Controls.Find(containers(i, 1), True)(0))
        If containers(i, 3) IsNot Nothing Then Raise(main.Controls.Find(containers(i, 3), True)(0))
        ' The Timer2 tick is raised by hand rather than waited for. The container's setting name
        ' is the assert message, so a failure names the container.
        Raise(main.Timer2, "OnTick")
        Assert.True(main.unlockingpanel.Visible, containers(i, 0))
        main.Button1.PerformClick()
        ' The reel's position field is moved close to its stop. With spin 5, posX becomes 7380 -
        ' 150 = 7230. With spin 0 the reel runs from wherever Use Key left it.
        If spin > 0 Then SetField(main, "posX", 7380 - 30 * spin)
        ' Pump waits, at most 20 s, until Timer1 turns itself off, which these tests treat as the
        ' reel having stopped.
        Pump(Function() Not main.Timer1.Enabled)
        Assert.Equal(left - 1, Settings(containers(i, 0)))
        Assert.Equal(entries + 1, Settings.inventory.Count)
        ' The new entry sits at the old count, because the inventory grows at its end. Its text
        ' before the first comma is the item name, and this must equal the Tag that NamedResources
        ' set on whatigot's picture.
        Dim won As String = Settings.inventory(entries)
        Assert.Equal(won.Split(","c)(0), main.whatigot.BackgroundImage?.Tag)
        ' A level-up may leave xp lower than before, so a higher level is accepted as well.
        Assert.True(main.xp > xp OrElse Settings.level > level, won)
        Assert.True(main.Button19.Visible)
        ' Without a given control, the back arrow PictureBox88 is clicked.
        Raise(If(back, main.PictureBox88))
    End Sub

    <Fact>
    Public Sub OpeningACaseUsesCaseAndKeyAndGivesAnItemXpAndItsGrade()
        Game(Sub()
                 ' Two cases and two keys, so Try Again still has one of each for a second
                 ' opening.
                 Settings.gocase1 = 2
                 Settings.gokey = 2
                 Dim main = Start()
                 ' The test leaves through Button19 (Try Again) instead of the back arrow, so
                 ' Button1 can open again straight away.
                 Open(main, 0, back:=main.Button19)
                 Assert.Equal(1, Settings.gokey)
                 Assert.Equal("1", main.Label13.Text)
                 Assert.Equal("1", main.Label6.Text)
                 Assert.Equal(1, Counters())
                 Assert.Equal(1, Settings.numberofcases)
                 Assert.Equal(1, main.ListBox1.Items.Count)

                 ' Try Again keeps the case and key, so Use Key opens the next one.
                 main.Button1.PerformClick()
                 Pump(Function() Not main.Timer1.Enabled)
                 Assert.Equal(0, Settings.gocase1)
                 Assert.Equal(0, Settings.gokey)
                 Assert.Equal(2, Settings.inventory.Count)
                 Assert.Equal(2, Counters())
                 ' Button2 leaves the unlocking panel for the inventory, which must now hold one
                 ' control per won item.
                 main.Button2.PerformClick()
                 Assert.False(main.unlockingpanel.Visible)
                 Assert.True(main.inventorypanel.Visible)
                 Assert.Equal(2, main.inventorypanel.Controls.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub OpeningASouvenirPackageNeedsNoKey()
        Game(Sub()
                 Settings.packageoverpass = 1
                 Dim main = Start()
                 ' Answer collects any message box. Since a package needs no key, none should
                 ' appear.
                 Dim messages = Answer()
                 Open(main, 21)
                 Assert.Empty(messages)
                 Assert.Equal("0", main.Label69.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub EveryContainerOpensWithItsPictureAndSound()
        Game(Sub()
                 For i = 0 To containers.GetUpperBound(0)
                     ' Four of each container and sixteen of each key cover three openings of each
                     ' of the 23 containers. For example, gokey serves four cases, so it needs 12,
                     ' and esportskey serves three, so it needs 9.
                     Settings(containers(i, 0)) = 4
                     If containers(i, 2) IsNot Nothing Then Settings(containers(i, 2)) = 16
                 Next
                 Dim main = Start()
                 Dim messages = Answer()
                 For i = 0 To containers.GetUpperBound(0)
                     ' Each container's three openings start from an empty inventory.
                     Settings.inventory.Clear()
                     For opening = 1 To 3
                         ' spin 5 keeps each of the 69 reels short.
                         Open(main, i, spin:=5)
                     Next
                 Next
                 Assert.Empty(messages)
             End Sub)
    End Sub

    ''' <summary>Runs lootsound for a won item whose draw is theloot, after the given container routines set the bands.</summary>
    Private Shared Function Grade(main As Form1, won As String, theloot As Integer) As Integer
        ' The wear suffix matches the "name,wear" form of real entries. theloot is private, so it
        ' is set through reflection before lootsound runs, and the result is the change in
        ' Form1.xp.
        Settings.inventory.Add(won & ",Field-Tested")
        SetField(main, "theloot", theloot)
        Dim xp As Integer = main.xp
        main.lootsound()
        Return main.xp - xp
    End Function

    <Fact>
    Public Sub GradeRulesForKnivesStatTrakAndPackagesAfterACase()
        Game(Sub()
                 Dim main = Start()
                 ' The same draw number grades differently depending on which container routine
                 ' ran last. Draw 10 gives 300 XP for a knife after wepcase, but 15 XP after
                 ' cobble.
                 main.wepcase()
                 Assert.Equal(300, Grade(main, "bay3", 10))
                 Assert.Equal(1, Settings.knivez)
                 ' A StatTrak knife at the same draw 10 gives 400 rather than 300, and it raises
                 ' stattrakknife.
                 Assert.Equal(400, Grade(main, "stattrakbay_3", 10))
                 Assert.Equal(1, Settings.stattrakknife)
                 Assert.Equal(90, Grade(main, "stattrakwepcase9", 9))
                 Assert.Equal(1, Settings.stattrakcovert)
                 ' A StatTrak restricted item raises both the plain and the StatTrak restricted
                 ' counters.
                 Assert.Equal(60, Grade(main, "stattrakwepcase5", 5))
                 Assert.Equal(1, Settings.restricteds)
                 Assert.Equal(1, Settings.stattrakrestricted)
                 Assert.Equal(45, Grade(main, "wepcase7", 7))
                 Assert.Equal(1, Settings.classifieds)

                 ' After cobble, the expected XP per draw follows the package bands. Draw 15 gives
                 ' 60, draw 10 gives 15, and draw 1 gives 5.
                 main.cobble()
                 Assert.Equal(15, Grade(main, "cobblestone_10", 10))
                 Assert.Equal(2, Settings.knivez)
                 Assert.Equal(1, Settings.milspecs)
                 Assert.Equal(60, Grade(main, "cobblestone_15", 15))
                 Assert.Equal(2, Settings.coverts)
                 Assert.Equal(5, Grade(main, "cobblestone_1", 1))
                 ' inferno sets its own bands, so draws 6 and 4 give 15 and 10.
                 main.inferno()
                 Assert.Equal(15, Grade(main, "inferno_6", 6))
                 Assert.Equal(10, Grade(main, "inferno_4", 4))
             End Sub)
    End Sub
End Class
