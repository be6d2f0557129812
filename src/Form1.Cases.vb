' Opens one case and shows what it dropped. Each public routine loads that case's number bounds
' and resource-key prefixes into shared form fields, then calls the spin and randomize helpers. It
' fills the belt of picture boxes and shows the won item in PictureBox20. Every image key is a
' prefix string followed by a number, and ResourceManager.GetObject returns Nothing when no
' resource has that key, so a mistyped prefix leaves a box empty instead of raising an error. The
' routines pass data to one another only through form fields such as theloot, fromcaselootgot,
' lootgot and stattrakchance, so the order of assignments and calls inside each routine matters.
' Each routine ends the same way: imagestretch, then addloot, then theloot is written to
' My.Settings.lootget and saved.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Sets each belt box from a pair of fields: PictureBoxN gets the resource whose key is the
    ''' text of stattrakRandomN followed by the text of RandomN. For example, "bravo_" and 7 give
    ''' the key "bravo_7". Both fields of a slot must already hold values, which is why every case
    ''' routine calls randomizestattrakspin and either randomizespin or a populate routine before
    ''' calling this one.
    ''' </summary>
    Public Sub spinningskins()
        'Skins on the belt
        PictureBox1.Image = My.Resources.ResourceManager.GetObject(stattrakRandom1.ToString + Random1.ToString)
        PictureBox2.Image = My.Resources.ResourceManager.GetObject(stattrakRandom2.ToString + Random2.ToString)
        PictureBox3.Image = My.Resources.ResourceManager.GetObject(stattrakRandom3.ToString + Random3.ToString)
        PictureBox4.Image = My.Resources.ResourceManager.GetObject(stattrakRandom4.ToString + Random4.ToString)
        PictureBox5.Image = My.Resources.ResourceManager.GetObject(stattrakRandom5.ToString + Random5.ToString)
        PictureBox6.Image = My.Resources.ResourceManager.GetObject(stattrakRandom6.ToString + Random6.ToString)
        PictureBox7.Image = My.Resources.ResourceManager.GetObject(stattrakRandom7.ToString + Random7.ToString)
        PictureBox8.Image = My.Resources.ResourceManager.GetObject(stattrakRandom8.ToString + Random8.ToString)
        PictureBox9.Image = My.Resources.ResourceManager.GetObject(stattrakRandom9.ToString + Random9.ToString)
        PictureBox10.Image = My.Resources.ResourceManager.GetObject(stattrakRandom10.ToString + Random10.ToString)
        PictureBox11.Image = My.Resources.ResourceManager.GetObject(stattrakRandom11.ToString + Random11.ToString)
        PictureBox12.Image = My.Resources.ResourceManager.GetObject(stattrakRandom12.ToString + Random12.ToString)
        PictureBox13.Image = My.Resources.ResourceManager.GetObject(stattrakRandom13.ToString + Random13.ToString)
        PictureBox14.Image = My.Resources.ResourceManager.GetObject(stattrakRandom14.ToString + Random14.ToString)
        PictureBox15.Image = My.Resources.ResourceManager.GetObject(stattrakRandom15.ToString + Random15.ToString)
        PictureBox16.Image = My.Resources.ResourceManager.GetObject(stattrakRandom16.ToString + Random16.ToString)
        PictureBox17.Image = My.Resources.ResourceManager.GetObject(stattrakRandom17.ToString + Random17.ToString)
        PictureBox18.Image = My.Resources.ResourceManager.GetObject(stattrakRandom18.ToString + Random18.ToString)
        PictureBox19.Image = My.Resources.ResourceManager.GetObject(stattrakRandom19.ToString + Random19.ToString)
        ' The numbering skips 20 because PictureBox20 is the result box, which each case routine
        ' sets on its own after the belt is filled.
        PictureBox21.Image = My.Resources.ResourceManager.GetObject(stattrakRandom21.ToString + Random21.ToString)
        PictureBox22.Image = My.Resources.ResourceManager.GetObject(stattrakRandom22.ToString + Random22.ToString)
        PictureBox23.Image = My.Resources.ResourceManager.GetObject(stattrakRandom23.ToString + Random23.ToString)
        PictureBox24.Image = My.Resources.ResourceManager.GetObject(stattrakRandom24.ToString + Random24.ToString)
        PictureBox25.Image = My.Resources.ResourceManager.GetObject(stattrakRandom25.ToString + Random25.ToString)
        PictureBox26.Image = My.Resources.ResourceManager.GetObject(stattrakRandom26.ToString + Random26.ToString)
        PictureBox27.Image = My.Resources.ResourceManager.GetObject(stattrakRandom27.ToString + Random27.ToString)
        PictureBox28.Image = My.Resources.ResourceManager.GetObject(stattrakRandom28.ToString + Random28.ToString)
        PictureBox29.Image = My.Resources.ResourceManager.GetObject(stattrakRandom29.ToString + Random29.ToString)
        PictureBox30.Image = My.Resources.ResourceManager.GetObject(stattrakRandom30.ToString + Random30.ToString)
        PictureBox31.Image = My.Resources.ResourceManager.GetObject(stattrakRandom31.ToString + Random31.ToString)
        PictureBox32.Image = My.Resources.ResourceManager.GetObject(stattrakRandom32.ToString + Random32.ToString)
        PictureBox33.Image = My.Resources.ResourceManager.GetObject(stattrakRandom33.ToString + Random33.ToString)
        PictureBox34.Image = My.Resources.ResourceManager.GetObject(stattrakRandom34.ToString + Random34.ToString)
        PictureBox35.Image = My.Resources.ResourceManager.GetObject(stattrakRandom35.ToString + Random35.ToString)
        PictureBox36.Image = My.Resources.ResourceManager.GetObject(stattrakRandom36.ToString + Random36.ToString)
        PictureBox37.Image = My.Resources.ResourceManager.GetObject(stattrakRandom37.ToString + Random37.ToString)
        PictureBox38.Image = My.Resources.ResourceManager.GetObject(stattrakRandom38.ToString + Random38.ToString)
        PictureBox39.Image = My.Resources.ResourceManager.GetObject(stattrakRandom39.ToString + Random39.ToString)
        PictureBox40.Image = My.Resources.ResourceManager.GetObject(stattrakRandom40.ToString + Random40.ToString)
        PictureBox41.Image = My.Resources.ResourceManager.GetObject(stattrakRandom41.ToString + Random41.ToString)
        PictureBox42.Image = My.Resources.ResourceManager.GetObject(stattrakRandom42.ToString + Random42.ToString)
        PictureBox43.Image = My.Resources.ResourceManager.GetObject(stattrakRandom43.ToString + Random43.ToString)
        PictureBox44.Image = My.Resources.ResourceManager.GetObject(stattrakRandom44.ToString + Random44.ToString)
        PictureBox45.Image = My.Resources.ResourceManager.GetObject(stattrakRandom45.ToString + Random45.ToString)
        PictureBox46.Image = My.Resources.ResourceManager.GetObject(stattrakRandom46.ToString + Random46.ToString)
        PictureBox47.Image = My.Resources.ResourceManager.GetObject(stattrakRandom47.ToString + Random47.ToString)
        PictureBox48.Image = My.Resources.ResourceManager.GetObject(stattrakRandom48.ToString + Random48.ToString)
        PictureBox49.Image = My.Resources.ResourceManager.GetObject(stattrakRandom49.ToString + Random49.ToString)
        PictureBox50.Image = My.Resources.ResourceManager.GetObject(stattrakRandom50.ToString + Random50.ToString)
        PictureBox51.Image = My.Resources.ResourceManager.GetObject(stattrakRandom51.ToString + Random51.ToString)
        PictureBox52.Image = My.Resources.ResourceManager.GetObject(stattrakRandom52.ToString + Random52.ToString)
        PictureBox53.Image = My.Resources.ResourceManager.GetObject(stattrakRandom53.ToString + Random53.ToString)
        PictureBox54.Image = My.Resources.ResourceManager.GetObject(stattrakRandom54.ToString + Random54.ToString)
        PictureBox55.Image = My.Resources.ResourceManager.GetObject(stattrakRandom55.ToString + Random55.ToString)
        PictureBox56.Image = My.Resources.ResourceManager.GetObject(stattrakRandom56.ToString + Random56.ToString)
        PictureBox57.Image = My.Resources.ResourceManager.GetObject(stattrakRandom57.ToString + Random57.ToString)
        PictureBox58.Image = My.Resources.ResourceManager.GetObject(stattrakRandom58.ToString + Random58.ToString)
    End Sub
    'WEAPON CASE2
    Public Sub wepcase2()
        ' The fields are shared and keep their last values between openings. They are all assigned
        ' before any spin or randomize call below, so those calls see this case's set and not the
        ' previous case's. Here covertdroploot_max equals classifieddroploot_max at 12, and
        ' knifedroploot is 13, one above both.
        milspecdroploot_min = 1
        milspecdroploot_max = 6
        restricteddroploot_max = 10
        classifieddroploot_max = 12
        covertdroploot_max = 12
        knifedroploot = 13
        thecaseloot = ("wepcase2_")
        thecaseloot_stattrak = ("stattrakwepcase2_")

        ' theloot and fromcaselootgot are read right after randomizeknife returns, so the image
        ' chosen below depends on the values these four calls leave in them. The belt fields must
        ' also be filled before spinningskins reads them.
        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        ' The literal 13 matches knifedroploot above, and in every routine here the special
        ' literal equals knifedroploot, so changing one means changing the other. On that value
        ' the key ignores fromcaselootgot and uses the fixed case prefix, giving "wepcase2_13".
        If theloot = 13 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("wepcase2_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        ' My.Settings.Save writes the user settings to disk, so lootget still holds this theloot
        ' after the program restarts.
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'WEAPON CASE 3
    Public Sub wepcase3()
        ' Same bounds as wepcase2 (6, 10, 12, 12, knife 13); only the prefixes differ, so the two
        ' cases use the same number ranges under different resource names.
        milspecdroploot_min = 1
        milspecdroploot_max = 6
        restricteddroploot_max = 10
        classifieddroploot_max = 12
        covertdroploot_max = 12
        knifedroploot = 13
        thecaseloot = ("wepcase3_")
        thecaseloot_stattrak = ("stattrakwepcase3_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        ' The special result shows "wepcase3_13" no matter which prefix randomizeknife left in
        ' fromcaselootgot.
        If theloot = 13 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("wepcase3_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'ESPORTS 2013
    Public Sub esports2013()

        ' A smaller case: the maxima stop at 9, and the special value is 10, which the test below
        ' checks.
        milspecdroploot_min = 1
        milspecdroploot_max = 4
        restricteddroploot_max = 7
        classifieddroploot_max = 9
        covertdroploot_max = 9
        knifedroploot = 10
        thecaseloot = ("esports2013_")
        thecaseloot_stattrak = ("stattrakesports2013_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        ' 10 must stay equal to knifedroploot above; the special image key is "esports2013_10".
        If theloot = 10 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("esports2013_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'ESPORTS WINTER
    Public Sub esportswinter()
        milspecdroploot_min = 1
        milspecdroploot_max = 7
        restricteddroploot_max = 9
        classifieddroploot_max = 12
        covertdroploot_max = 12
        knifedroploot = 13
        ' This plain prefix has no trailing underscore, unlike its stattrak counterpart, so the
        ' number joins straight on. The special result below is "esportswinter13".
        thecaseloot = ("esportswinter")
        thecaseloot_stattrak = ("stattrakesportswinter_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        If theloot = 13 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("esportswinter" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'ESPORTS 2014
    Public Sub esports2014()
        ' Here covertdroploot_max and knifedroploot are both 18, whereas in wepcase2, wepcase3,
        ' esports2013 and esportswinter the knife value sits one above the covert maximum.
        milspecdroploot_min = 1
        milspecdroploot_max = 7
        restricteddroploot_max = 12
        classifieddroploot_max = 16
        covertdroploot_max = 18
        knifedroploot = 18
        ' The prefix ends in "_0", and the zero stays when a number is appended: theloot 5 gives
        ' "esports2014_05" and the special 18 gives "esports2014_018".
        thecaseloot = ("esports2014_0")
        thecaseloot_stattrak = ("stattrakesports2014_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        If theloot = 18 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("esports2014_0" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'HUNTSMAN
    Public Sub huntsman()
        milspecdroploot_min = 1
        milspecdroploot_max = 7
        restricteddroploot_max = 11
        classifieddroploot_max = 14
        covertdroploot_max = 16
        knifedroploot = 16
        thecaseloot = ("huntsman_0")
        thecaseloot_stattrak = ("stattrakhuntsman_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        ' Unlike most cases, this routine does not call randomizeknife. It branches on the special
        ' value 16 itself and sets lootgot and fromcaselootgot in both branches.
        If theloot = 16 Then
            ' On the special value, kniferandom runs first and its skintype becomes lootgot, then
            ' the prefix switches to the knife keys. PictureBox20 below still comes from the fixed
            ' case key, so the knife prefix set here is not used for the picture.
            kniferandom()
            lootgot = skintype
            ' stattrakchance is drawn from RND between 1 and traknot. A draw at or below trakget
            ' picks the stattrak prefix and any other draw picks the plain one, so trakget against
            ' traknot sets the odds. For instance, with trakget 1 and traknot 10, only a draw of 1
            ' chooses the stattrak key.
            stattrakchance = (RND.Next(1, traknot))
            If stattrakchance <= trakget Then
                fromcaselootgot = "stattrakhunt_"
            ElseIf stattrakchance <= traknot Then
                fromcaselootgot = "hunt"
            End If
        Else
            ' Ordinary drops keep theloot as lootgot and only choose between the stattrak and
            ' plain case prefixes.
            lootgot = theloot
            stattrakchance = (RND.Next(1, traknot))
            If stattrakchance <= trakget Then
                fromcaselootgot = "stattrakhuntsman_"
            ElseIf stattrakchance <= traknot Then
                ' The plain prefix ends in "_0", so theloot 5 gives "huntsman_05" and theloot 12
                ' gives "huntsman_012".
                fromcaselootgot = "huntsman_0"
            End If
        End If

        If theloot = 16 Then
            ' The special result always shows "huntsman_016", whichever knife prefix was picked
            ' above.
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("huntsman_0" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If

        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'PHOENIX
    Public Sub phoenix()
        ' Same bounds as winteroffensive (5, 9, 12, 14, knife 14); the covert maximum and the
        ' special value coincide.
        milspecdroploot_min = 1
        milspecdroploot_max = 5
        restricteddroploot_max = 9
        classifieddroploot_max = 12
        covertdroploot_max = 14
        knifedroploot = 14

        ' The "_0" prefix works as in huntsman: theloot 3 gives "phoenix_03" and the special 14
        ' gives "phoenix_014".
        thecaseloot = ("phoenix_0")
        thecaseloot_stattrak = ("stattrakphoenix_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        If theloot = 14 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("phoenix_0" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'WINTER OFFENSIVE
    Public Sub winteroffensive()
        milspecdroploot_min = 1
        milspecdroploot_max = 5
        restricteddroploot_max = 9
        classifieddroploot_max = 12
        covertdroploot_max = 14
        knifedroploot = 14

        thecaseloot = ("winteroffensive_")
        ' The stattrak prefix is the short "stattrakwinoff_" while the plain one is
        ' "winteroffensive_". Resource names for this case must follow exactly these two
        ' spellings.
        thecaseloot_stattrak = ("stattrakwinoff_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        ' The special 14 maps to "winteroffensive_14".
        If theloot = 14 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("winteroffensive_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'BREAKOUT
    Public Sub breakout()
        milspecdroploot_min = 1
        milspecdroploot_max = 6
        restricteddroploot_max = 10
        classifieddroploot_max = 13
        covertdroploot_max = 15
        knifedroploot = 15
        thecaseloot = ("breakout_")
        thecaseloot_stattrak = ("stattrakbreakout_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        ' As in huntsman, the special value 15 is handled here instead of in randomizeknife, with
        ' "stattrakbutt_" and "butt" as the knife prefixes.
        If theloot = 15 Then
            kniferandom()
            lootgot = skintype
            stattrakchance = (RND.Next(1, traknot))
            If stattrakchance <= trakget Then
                fromcaselootgot = "stattrakbutt_"
            ElseIf stattrakchance <= traknot Then
                fromcaselootgot = "butt"
            End If
        Else
            lootgot = theloot
            stattrakchance = (RND.Next(1, traknot))
            If stattrakchance <= trakget Then
                fromcaselootgot = "stattrakbreakout_"
            ElseIf stattrakchance <= traknot Then
                fromcaselootgot = "breakout_"
            End If
        End If

        If theloot = 15 Then
            ' Either way the special result shows "breakout_15"; only non-special drops use the
            ' prefix drawn above.
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("breakout_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'BRAVO
    Public Sub bravo()
        ' Bravo, huntsman and chroma2 share the bounds 7, 11, 14, 16 with special value 16.
        milspecdroploot_min = 1
        milspecdroploot_max = 7
        restricteddroploot_max = 11
        classifieddroploot_max = 14
        covertdroploot_max = 16
        knifedroploot = 16
        thecaseloot = ("bravo_")
        thecaseloot_stattrak = ("stattrakbravo_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        If theloot = 16 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("bravo_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'VANGUARD
    Public Sub vanguard()
        ' Vanguard, breakout and chroma share the bounds 6, 10, 13, 15 with special value 15.
        milspecdroploot_min = 1
        milspecdroploot_max = 6
        restricteddroploot_max = 10
        classifieddroploot_max = 13
        covertdroploot_max = 15
        knifedroploot = 15
        thecaseloot = ("van_")
        thecaseloot_stattrak = ("stattrakvan_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        ' The special result key is "van_15", from the short plain prefix.
        If theloot = 15 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("van_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'CHROMA
    Public Sub chroma()
        milspecdroploot_min = 1
        milspecdroploot_max = 6
        restricteddroploot_max = 10
        classifieddroploot_max = 13
        covertdroploot_max = 15
        knifedroploot = 15
        thecaseloot = ("chroma_")
        thecaseloot_stattrak = ("stattrakchroma_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        ' Special result key "chroma_15".
        If theloot = 15 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("chroma_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'CHROMA 2
    Public Sub chroma2()
        milspecdroploot_min = 1
        milspecdroploot_max = 7
        restricteddroploot_max = 11
        classifieddroploot_max = 14
        covertdroploot_max = 16
        knifedroploot = 16
        thecaseloot = ("chroma2_")
        thecaseloot_stattrak = ("stattrakchroma2_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()

        ' Special result key "chroma2_16"; a non-special drop with the stattrak prefix gives keys
        ' such as "stattrakchroma2_4".
        If theloot = 16 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("chroma2_" + theloot.ToString)
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'FALCHION
    Public Sub falchion()
        milspecdroploot_min = 1
        milspecdroploot_max = 7
        restricteddroploot_max = 12
        classifieddroploot_max = 15
        covertdroploot_max = 17
        knifedroploot = 17
        thecaseloot = ("falchion_")
        thecaseloot_stattrak = ("stattrakfalchion_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        ' Inline special-value branch as in huntsman and breakout, with "stattrakfalknife_" and
        ' "falknife_" as knife prefixes and skintype from kniferandom as lootgot.
        If theloot = 17 Then
            kniferandom()
            lootgot = skintype
            stattrakchance = (RND.Next(1, traknot))
            If stattrakchance <= trakget Then
                fromcaselootgot = "stattrakfalknife_"
            ElseIf stattrakchance <= traknot Then
                fromcaselootgot = "falknife_"
            End If
        Else
            lootgot = theloot
            stattrakchance = (RND.Next(1, traknot))
            If stattrakchance <= trakget Then
                fromcaselootgot = "stattrakfalchion_"
            ElseIf stattrakchance <= traknot Then
                fromcaselootgot = "falchion_"
            End If
        End If
        ' The special value shows one fixed image, "falchionknifeinv", with no number appended,
        ' whatever the stattrak draw or kniferandom produced.
        If theloot = 17 Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("falchionknifeinv")
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'SHADOW
    Public Sub shadow()
        milspecdroploot_min = 1
        milspecdroploot_max = 8
        restricteddroploot_max = 12
        classifieddroploot_max = 15
        covertdroploot_max = 17
        knifedroploot = 17
        thecaseloot = ("shadow_")
        ' This case puts an underscore after "stattrak", as in "stattrak_shadow_", and its knife
        ' prefixes follow the same form.
        thecaseloot_stattrak = ("stattrak_shadow_")

        randomizespin()
        randomizestattrakspin()
        spinningskins()
        If theloot = 17 Then
            kniferandom()
            lootgot = skintype
            stattrakchance = (RND.Next(1, traknot))
            If stattrakchance <= trakget Then
                fromcaselootgot = "stattrak_shadowdaggers_"
            ElseIf stattrakchance <= traknot Then
                fromcaselootgot = "shadowdaggers_"
            End If
        Else
            lootgot = theloot
            stattrakchance = (RND.Next(1, traknot))
            If stattrakchance <= trakget Then
                fromcaselootgot = "stattrak_shadow_"
            ElseIf stattrakchance <= traknot Then
                fromcaselootgot = "shadow_"
            End If
        End If

        If theloot = 17 Then
            ' "shadow_17" is the same text as the plain prefix plus the special value 17, written
            ' as one literal.
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("shadow_17")
        Else
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        End If
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'CACHE
    Public Sub cache()
        ' A case with no special value: it sets industrial, milspec and restricted bounds and no
        ' knifedroploot. populatecache takes the place of randomizespin, and randomizeknife is not
        ' called.
        industrialdroploot_min = 1
        industrialdroploot_max = 7
        milspecdroploot_max = 12
        restricteddroploot_max = 13

        thecaseloot = ("cache_")
        thecaseloot_stattrak = ("stattrak_cache_")

        populatecache()
        randomizestattrakspin()
        spinningskins()
        ' With no knife branch, theloot is used directly, holding whatever the calls above left in
        ' it.
        lootgot = theloot
        stattrakchance = (RND.Next(1, traknot))
        If stattrakchance <= trakget Then
            fromcaselootgot = "stattrak_cache_"
        ElseIf stattrakchance <= traknot Then
            fromcaselootgot = "cache_"
        End If
        ' Every result here uses the drawn prefix plus theloot, for example "stattrak_cache_4" or
        ' "cache_4".
        PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'COBBLE
    Public Sub cobble()
        ' This case adds consumer bounds below industrial. classified and covert both end at 15,
        ' one above the restricted maximum of 14.
        consumerdroploot_min = 1
        consumerdroploot_max = 6
        industrialdroploot_max = 10
        milspecdroploot_max = 12
        restricteddroploot_max = 14
        classifieddroploot_max = 15
        covertdroploot_max = 15

        thecaseloot = ("cobblestone_")
        thecaseloot_stattrak = ("stattrak_cobblestone_")

        ' populatecobble fills the belt fields for this case before spinningskins reads them, as
        ' populatecache does for cache.
        populatecobble()
        randomizestattrakspin()
        spinningskins()
        lootgot = theloot
        stattrakchance = (RND.Next(1, traknot))
        If stattrakchance <= trakget Then
            fromcaselootgot = "stattrak_cobblestone_"
        ElseIf stattrakchance <= traknot Then
            fromcaselootgot = "cobblestone_"
        End If
        ' No special value, so every drop follows the prefix-plus-number form, for example
        ' "cobblestone_9".
        PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'DUST2
    Public Sub dust2()
        ' The milspec and restricted maxima are both 15, and the classified and covert maxima are
        ' not assigned here.
        consumerdroploot_min = 1
        consumerdroploot_max = 7
        industrialdroploot_max = 12
        milspecdroploot_max = 15
        restricteddroploot_max = 15

        thecaseloot = ("dust2_")
        thecaseloot_stattrak = ("stattrak_dust2_")

        populatedust2()
        randomizestattrakspin()
        spinningskins()
        lootgot = theloot
        stattrakchance = (RND.Next(1, traknot))
        If stattrakchance <= trakget Then
            fromcaselootgot = "stattrak_dust2_"
        ElseIf stattrakchance <= traknot Then
            fromcaselootgot = "dust2_"
        End If
        ' Keys come out as "dust2_" or "stattrak_dust2_" followed by theloot.
        PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
    'INFERNO
    Public Sub inferno()
        ' Only the consumer, industrial and milspec bounds are set. Any higher maxima keep the
        ' values from whichever case was opened before, because these shared fields are never
        ' reset.
        consumerdroploot_min = 1
        consumerdroploot_max = 3
        industrialdroploot_max = 5
        milspecdroploot_max = 6

        thecaseloot = ("inferno_")
        thecaseloot_stattrak = ("stattrak_inferno_")

        populateinferno()
        randomizestattrakspin()
        spinningskins()

        ' As in the other collection cases, theloot is both the lootgot value and the number in
        ' the image key.
        lootgot = theloot
        stattrakchance = (RND.Next(1, traknot))
        If stattrakchance <= trakget Then
            fromcaselootgot = "stattrak_inferno_"
        ElseIf stattrakchance <= traknot Then
            fromcaselootgot = "inferno_"
        End If
        ' Keys come out as "inferno_" or "stattrak_inferno_" followed by theloot, and the result
        ' is saved to lootget as in every other routine.
        PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot + theloot.ToString)
        imagestretch()
        addloot()
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
End Class
