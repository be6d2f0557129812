' Opens one item from a souvenir collection and records it. Each collection routine writes grade
' band limits and name prefixes into shared form fields, fills and spins the reel, rolls whether
' the win is StatTrak, shows its image and passes it to addloot. addloot rolls a wear condition,
' appends the item to the saved inventory, reloads the inventory list and clears the roll fields.
' lootsound reads the won item back from the newest inventory entry. It grades that item from
' theloot and the band fields, which addloot leaves set, then plays a sound, adds XP and counts
' achievements.
Imports Newtonsoft.Json
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'variables

    Public Sub mirage()

        '~Variables inforation~'
        consumerdroploot_min = 1
        ' Each _max is the first theloot value of the next grade up, and lootsound walks these
        ' bands. With these numbers a roll of 9 is industrial (9 ≥ 7 but below 12) and 14 is
        ' mil-spec. lootsound stops mirage at restricted, so it never reads classifieddroploot_max
        ' here.
        consumerdroploot_max = 7
        industrialdroploot_max = 12
        milspecdroploot_max = 15
        restricteddroploot_max = 15
        ' These prefixes join theloot to form resource names such as mirage_9. lootsound matches
        ' the same prefix to choose its grade table, so renaming one means changing the resources
        ' and that match too.
        thecaseloot = "mirage_"
        thecaseloot_stattrak = "stattrak_mirage_"

        '~end variables infromation~'

        populatemirage()

        randomizestattrakspin()

        spinningskins()

        ' lootgot holds the won number for addloot, which clears it after use; theloot stays set.
        lootgot = theloot
        ' Random.Next excludes its upper bound, so stattrakchance falls in 1 to traknot − 1. With
        ' traknot 10 and trakget 1, one roll in nine is StatTrak, and the other eight take the
        ' plain prefix.
        stattrakchance = RND.Next(1, traknot)
        If stattrakchance <= trakget Then
            fromcaselootgot = "stattrak_mirage_"
        ElseIf stattrakchance <= traknot Then
            fromcaselootgot = "mirage_"
        End If

        ' The image is looked up by name, for example stattrak_mirage_9. A name with no matching
        ' resource gives Nothing.
        PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot & theloot.ToString)
        imagestretch()
        ' addloot reads fromcaselootgot and lootgot before clearing them, so both must be set
        ' first.
        addloot()

        ' This runs after addloot and still works because addloot does not clear theloot.
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same flow as mirage with bands 6, 10, 13 and 15. Overpass reaches classified in lootsound,
    ''' so a roll of 15 passes all four limits and grades as classified.
    ''' </summary>
    Public Sub overpass()
        consumerdroploot_min = 1
        consumerdroploot_max = 6
        industrialdroploot_max = 10
        milspecdroploot_max = 13
        restricteddroploot_max = 15
        classifieddroploot_max = 15
        thecaseloot = "overpass_"
        thecaseloot_stattrak = "stattrak_overpass_"

        '~end variables infromation~'

        populateoverpass()

        randomizestattrakspin()

        spinningskins()

        lootgot = theloot
        stattrakchance = RND.Next(1, traknot)
        If stattrakchance <= trakget Then
            fromcaselootgot = "stattrak_overpass_"
        ElseIf stattrakchance <= traknot Then
            fromcaselootgot = "overpass_"
        End If

        PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot & theloot.ToString)
        imagestretch()
        addloot()

        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same flow as mirage; with bands 7, 13 and 15, a roll of 12 is industrial and 13 is mil-spec.
    ''' </summary>
    Public Sub train()
        consumerdroploot_min = 1
        consumerdroploot_max = 7
        industrialdroploot_max = 13
        milspecdroploot_max = 15
        restricteddroploot_max = 15
        thecaseloot = "train_"
        thecaseloot_stattrak = "stattrak_train_"

        '~end variables infromation~'

        populatetrain()

        randomizestattrakspin()

        spinningskins()

        lootgot = theloot
        stattrakchance = RND.Next(1, traknot)
        If stattrakchance <= trakget Then
            fromcaselootgot = "stattrak_train_"
        ElseIf stattrakchance <= traknot Then
            fromcaselootgot = "train_"
        End If

        PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot & theloot.ToString)
        imagestretch()
        addloot()

        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub

    Public Sub addloot()
        ' Next(1, 6) gives 1 to 5, so each wear name has a one-in-five chance.
        conditiontype = RND.Next(1, 6)

        If conditiontype = 1 Then
            chancecondition = "Well-Worn"
        ElseIf conditiontype = 2 Then
            chancecondition = "Field-Tested"
        ElseIf conditiontype = 3 Then
            chancecondition = "Battle-Scarred"
        ElseIf conditiontype = 4 Then
            chancecondition = "Minimal Wear"
        ElseIf conditiontype = 5 Then
            chancecondition = "Factory New"
        End If

        ' Entries take the form name,condition, for example mirage_9,Field-Tested. lootsound
        ' splits on the comma and reads the last entry, so both the format and the append order
        ' matter.
        My.Settings.inventory.Add(fromcaselootgot & lootgot.ToString & "," & chancecondition.ToString)

        'end the sim
        My.Settings.Save()

        startlocationx = 0
        startlocationy = 0
        inventorynewline = 0

        Call loadinv()

        ' This must come before the reset below, which sets fromcaselootgot and lootgot to
        ' Nothing.
        whatigot.BackgroundImage = My.Resources.ResourceManager.GetObject(fromcaselootgot & lootgot.ToString)
        whatigot.SizeMode = PictureBoxSizeMode.StretchImage

        Random1 = 0
        Random2 = 0
        Random3 = 0
        Random4 = 0
        Random5 = 0
        Random6 = 0
        Random7 = 0
        Random8 = 0
        Random9 = 0
        Random10 = 0
        Random11 = 0
        Random12 = 0
        Random13 = 0
        Random14 = 0
        Random15 = 0
        Random16 = 0
        Random17 = 0
        Random18 = 0
        Random19 = 0
        Random20 = 0
        Random21 = 0
        Random22 = 0
        Random23 = 0
        Random24 = 0
        Random25 = 0
        Random26 = 0
        Random27 = 0
        Random28 = 0
        Random29 = 0
        Random30 = 0
        Random31 = 0
        Random32 = 0
        Random33 = 0
        Random34 = 0
        Random35 = 0
        Random36 = 0
        Random37 = 0
        Random38 = 0
        Random39 = 0
        Random40 = 0
        Random41 = 0
        Random42 = 0
        Random43 = 0
        Random44 = 0
        Random45 = 0
        Random46 = 0
        Random47 = 0
        Random48 = 0
        Random49 = 0
        Random50 = 0
        Random51 = 0
        Random52 = 0
        Random53 = 0
        Random54 = 0
        Random55 = 0
        Random56 = 0
        Random57 = 0
        Random58 = 0

        'stattrak random variables
        stattrakRandom1 = Nothing
        stattrakRandom2 = Nothing
        stattrakRandom3 = Nothing
        stattrakRandom4 = Nothing
        stattrakRandom5 = Nothing
        stattrakRandom6 = Nothing
        stattrakRandom7 = Nothing
        stattrakRandom8 = Nothing
        stattrakRandom9 = Nothing
        stattrakRandom10 = Nothing
        stattrakRandom11 = Nothing
        stattrakRandom12 = Nothing
        stattrakRandom13 = Nothing
        stattrakRandom14 = Nothing
        stattrakRandom15 = Nothing
        stattrakRandom16 = Nothing
        stattrakRandom17 = Nothing
        stattrakRandom18 = Nothing
        stattrakRandom19 = Nothing
        stattrakRandom20 = Nothing
        stattrakRandom21 = Nothing
        stattrakRandom22 = Nothing
        stattrakRandom23 = Nothing
        stattrakRandom24 = Nothing
        stattrakRandom25 = Nothing
        stattrakRandom26 = Nothing
        stattrakRandom27 = Nothing
        stattrakRandom28 = Nothing
        stattrakRandom29 = Nothing
        stattrakRandom30 = Nothing
        stattrakRandom31 = Nothing
        stattrakRandom32 = Nothing
        stattrakRandom33 = Nothing
        stattrakRandom34 = Nothing
        stattrakRandom35 = Nothing
        stattrakRandom36 = Nothing
        stattrakRandom37 = Nothing
        stattrakRandom38 = Nothing
        stattrakRandom39 = Nothing
        stattrakRandom40 = Nothing
        stattrakRandom41 = Nothing
        stattrakRandom42 = Nothing
        stattrakRandom43 = Nothing
        stattrakRandom44 = Nothing
        stattrakRandom45 = Nothing
        stattrakRandom46 = Nothing
        stattrakRandom47 = Nothing
        stattrakRandom48 = Nothing
        stattrakRandom49 = Nothing
        stattrakRandom50 = Nothing
        stattrakRandom51 = Nothing
        stattrakRandom52 = Nothing
        stattrakRandom53 = Nothing
        stattrakRandom54 = Nothing
        stattrakRandom55 = Nothing
        stattrakRandom56 = Nothing
        stattrakRandom57 = Nothing
        stattrakRandom58 = Nothing

        ' theloot and the band fields are not cleared, which lets lootsound still grade the win
        ' afterwards.
        chancecondition = Nothing
        fromcaselootgot = Nothing
        lootgot = Nothing
        wepgrade = Nothing
        randommarketprice = 0
        stattrakchance = 0
        conditiontype = 0
        drop = 0
        skintype = 0
        ' Each collection routine sets these prefixes again at its start.
        thecaseloot = Nothing
        thecaseloot_stattrak = Nothing

    End Sub

    Public Sub loadinv()
        'This handles the inventory panel and the inventory list
        inventorypanel.Controls.Clear()
        ListBox1.Items.Clear()


        startlocationy = 0
        startlocationx = 0
        inventorynewline = 0

        ' Loop through the settings collection.
        For Each s As String In My.Settings.inventory
            ' maxval counts the entries and must be zero on entry.
            ListBox1.Items.Add(s)
            maxval = maxval + 1
        Next

        ' After Clear, SelectedIndex is -1, so the steps select items 0 to maxval − 1 in turn and
        ' end on the newest; each step raises SelectedIndexChanged. The For bound is fixed when
        ' the loop starts, so zeroing maxval inside it does not shorten the loop but readies it
        ' for the next call.
        For i = 1 To maxval
            ListBox1.SelectedIndex += 1

            maxval = 0

        Next


    End Sub

    ''' <summary>
    ''' Empties both pictures, both flags and the current key and case.
    ''' </summary>
    Public Sub clearkeyandcase()
        selectedkey.BackgroundImage = Nothing
        selectedcase.BackgroundImage = Nothing
        keyselected = False
        caseselected = False
        keyselected = False
        caseselected = False
        currentkey = Nothing
        currentcase = Nothing
    End Sub

    ''' <summary>
    ''' Each drop sound plays only when mute is off; Background mode returns without waiting.
    ''' </summary>
    Public Sub commonsound()
        If My.Settings.mute = False Then
            My.Computer.Audio.Play(My.Resources.item_drop1_common, AudioPlayMode.Background)
        End If
    End Sub

    Public Sub uncommonsound()
        If My.Settings.mute = False Then
            My.Computer.Audio.Play(My.Resources.item_drop2_uncommon, AudioPlayMode.Background)
        End If
    End Sub

    Public Sub raresound()
        If My.Settings.mute = False Then
            My.Computer.Audio.Play(My.Resources.item_drop3_rare, AudioPlayMode.Background)
        End If
    End Sub

    Public Sub mythicalsound()
        If My.Settings.mute = False Then
            My.Computer.Audio.Play(My.Resources.item_drop4_mythical, AudioPlayMode.Background)
        End If
    End Sub

    Public Sub legendarysound()
        If My.Settings.mute = False Then
            My.Computer.Audio.Play(My.Resources.item_drop5_legendary, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Plays the drop sound of the item just won, adds its XP and counts its grade for the
    ''' achievements. The grade is read from theloot against the bands that the container routine
    ''' set: each grade runs up to its _max field, and the container's top grade takes the rest.
    ''' </summary>
    Public Sub lootsound()
        ' addloot has already cleared the roll, so the won item is read back from the newest
        ' inventory entry, for example "stattrak_cache_5,Factory New".
        Dim wonitem As String = My.Settings.inventory(My.Settings.inventory.Count - 1).Split(",")(0)
        ' StatTrak is known only from the name prefix, because the roll that set it has been
        ' cleared. Stripping the prefix leaves, for example, cache_5 for the match below.
        Dim stattrak As Boolean = wonitem.StartsWith("stattrak")
        Dim collection As String = wonitem.Replace("stattrak_", "")
        ' Grades: 0 consumer, 1 industrial, 2 mil-spec, 3 restricted, 4 classified, 5 covert, 6 knife.
        ' Souvenir packages have no knife; weapon cases run from mil-spec to covert.
        Dim lowest As Integer = 0
        ' lowest is where the band walk starts and highest caps it, so a cache item never rates
        ' below industrial and grademax is read only below highest.
        Dim highest As Integer
        Dim weaponcase As Boolean = False
        If collection.StartsWith("cache_") Then
            lowest = 1
            highest = 3
        ElseIf collection.StartsWith("cobblestone_") Then
            highest = 5
        ElseIf collection.StartsWith("inferno_") Then
            highest = 2
        ElseIf collection.StartsWith("overpass_") Then
            highest = 4
        ElseIf collection.StartsWith("dust2_") Or collection.StartsWith("mirage_") Or collection.StartsWith("train_") Then
            highest = 3
        Else
            weaponcase = True
            lowest = 2
            highest = 5
        End If
        Dim grademax() As Integer = {consumerdroploot_max, industrialdroploot_max, milspecdroploot_max, restricteddroploot_max, classifieddroploot_max}
        Dim grade As Integer = lowest
        ' Suppose cache bands were industrial 7 and mil-spec 12. theloot 9 passes 9 ≥ 7, fails 9 ≥
        ' 12 and stops at grade 2. theloot 12 reaches 3, where grade < highest ends the loop.
        Do While grade < highest AndAlso theloot >= grademax(grade)
            grade += 1
        Loop
        ' For weapon cases only, an exact match with knifedroploot overrides the band result.
        If weaponcase And theloot = knifedroploot Then
            grade = 6
        End If

        ' XP comes from the StatTrak or plain value for the grade, times xprate. Only mil-spec and
        ' above add to the counters, and a StatTrak win adds to both its grade counter and the
        ' matching StatTrak counter.
        If grade = 0 Then
            commonsound()
            xp += If(stattrak, stattrakconsumerxp, consumerxp) * xprate
        ElseIf grade = 1 Then
            uncommonsound()
            xp += If(stattrak, stattrakindustrialxp, industrialxp) * xprate
        ElseIf grade = 2 Then
            raresound()
            xp += If(stattrak, stattrakbluexp, bluexp) * xprate
            My.Settings.milspecs += 1
            If stattrak Then My.Settings.stattrakmilspec += 1
        ElseIf grade = 3 Then
            mythicalsound()
            xp += If(stattrak, stattrakpurplexp, purplexp) * xprate
            My.Settings.restricteds += 1
            If stattrak Then My.Settings.stattrakrestricted += 1
        ElseIf grade = 4 Then
            legendarysound()
            xp += If(stattrak, stattrakpinkxp, pinkxp) * xprate
            My.Settings.classifieds += 1
            If stattrak Then My.Settings.stattrakclassified += 1
        ElseIf grade = 5 Then
            ' Classified, covert and knife share the legendary sound and differ only in XP and
            ' counters.
            legendarysound()
            xp += If(stattrak, stattrakredxp, redxp) * xprate
            My.Settings.coverts += 1
            If stattrak Then My.Settings.stattrakcovert += 1
        Else
            legendarysound()
            xp += If(stattrak, stattrakknifexp, knifexp) * xprate
            My.Settings.knivez += 1
            If stattrak Then My.Settings.stattrakknife += 1
        End If
        updateshit()
        My.Settings.Save()
    End Sub

End Class
