' Keeps the profile's rank display up to date and rolls loot for cases, knives and collections.
' updateshit turns the level, xp and xpneeded fields into the progress bar, rank icon, rank title
' and label position, then writes them to My.Settings and saves. The roll methods share form
' fields: each draws chance or stattrakchance from RND, tests it against ascending thresholds, and
' leaves its pick in theloot, knifeloot or fromcaselootgot for the caller to read. randomcache and
' randomcobble also overwrite shared thresholds such as overallchancedrop, so later rolls see
' those values until something resets them. populatecache fills the Random slots with one
' randomcache draw each, and imagestretch sets the menu picture boxes to stretch their images.
Partial Public Class Form1
    Inherits Form

#Region "Menu Effects"
    ''' <summary>
    ''' Sets SizeMode to StretchImage on PictureBox1 through PictureBox58, so each image is scaled
    ''' to its box's size and shape instead of being clipped or centred; a new menu box numbered
    ''' above 58 needs its own line here.
    ''' </summary>
    Sub imagestretch()
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox5.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox7.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox8.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox9.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox10.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox11.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox12.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox13.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox14.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox15.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox16.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox17.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox18.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox19.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox20.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox21.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox22.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox23.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox24.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox25.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox26.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox27.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox28.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox29.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox30.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox31.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox32.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox33.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox34.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox35.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox36.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox37.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox38.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox39.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox40.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox41.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox42.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox43.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox44.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox45.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox46.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox47.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox48.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox49.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox50.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox51.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox52.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox53.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox54.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox55.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox56.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox57.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox58.SizeMode = PictureBoxSizeMode.StretchImage
        'stretch all images in menu
    End Sub
#End Region

#Region "XP ++++++++++++++++++++++++++++++++++++++++++++++++++"

    ''' <summary>
    ''' Call this after level, xp or xpneeded change. It is the only place in this file that copies
    ''' them into My.Settings and calls Save, so skipping it leaves both the display and the stored
    ''' profile behind.
    ''' </summary>
    Sub updateshit()
        ' Int truncates toward negative infinity, so an xpneeded of 152.7 gives a roundedxp of
        ' 152.
        roundedxp = Int(xpneeded)
        ranklabel.Text = level
        ' Gives the percentage of the current level already earned. For example, xp 45 with
        ' xpneeded 60 gives 75, while xp 70 with xpneeded 60 gives about 116.7, which the next
        ' check caps at 100.
        progbarval = ((xp / xpneeded) * 100)
        If progbarval >= 100 Then
            progbarval = 100
        End If
        ' Once progbarval reaches 99 or more, the bar shows 100. Otherwise it shows progbarval.
        If progbarval >= 99 Then
            ProgressBar2.Value = 100
        Else
            ProgressBar2.Value = 0
            ProgressBar2.Value = progbarval
        End If

        ' The rank chain below tests My.Settings.level, not the level field, so these copies have
        ' to be made before it runs.
        My.Settings.level = level
        My.Settings.xp = xp
        My.Settings.xpneeded = xpneeded

        'xp recorded to usersettings before any changes

        If My.Settings.level <= 0 Then
            ' A level of 0 or below clears both the icon and the title, and ranklabel still gets
            ' the first offset band further down.
            rankicon.BackgroundImage = Nothing
            ranktitle.Text = Nothing
            'backgrounds for rank icons
        ElseIf My.Settings.level = 1 Then
            ' Each level from 1 to 39 maps to its own icon resource. Titles change every four
            ' levels up to 32 (1–4 Private, 5–8 Corporal, through 29–32 Major); levels 33–35 share
            ' Colonel, and 36–39 each have their own title.
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level1
            ranktitle.Text = "Private Rank"
        ElseIf My.Settings.level = 2 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level2
            ranktitle.Text = "Private Rank"
        ElseIf My.Settings.level = 3 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level3
            ranktitle.Text = "Private Rank"
        ElseIf My.Settings.level = 4 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level4
            ranktitle.Text = "Private Rank"
        ElseIf My.Settings.level = 5 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level5
            ranktitle.Text = "Corporal Rank"
        ElseIf My.Settings.level = 6 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level6
            ranktitle.Text = "Corporal Rank"
        ElseIf My.Settings.level = 7 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level7
            ranktitle.Text = "Corporal Rank"
        ElseIf My.Settings.level = 8 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level8
            ranktitle.Text = "Corporal Rank"
        ElseIf My.Settings.level = 9 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level9
            ranktitle.Text = "Sergeant Rank"
        ElseIf My.Settings.level = 10 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level10
            ranktitle.Text = "Sergeant Rank"
        ElseIf My.Settings.level = 11 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level11
            ranktitle.Text = "Sergeant Rank"
        ElseIf My.Settings.level = 12 Then
            rankicon.BackgroundImage = My.Resources.Csgo_profile_rank_level12
            ranktitle.Text = "Sergeant Rank"
        ElseIf My.Settings.level = 13 Then
            ' Resource names switch pattern here from Csgo_profile_rank_levelN to
            ' Csgo_rank_levelN, and switch again at level 21 to Csgo_ranklevelN. A new or renamed
            ' image must follow the pattern of its band.
            rankicon.BackgroundImage = My.Resources.Csgo_rank_level13
            ranktitle.Text = "Master Sergeant Rank"
        ElseIf My.Settings.level = 14 Then
            rankicon.BackgroundImage = My.Resources.Csgo_rank_level14
            ranktitle.Text = "Master Sergeant Rank"
        ElseIf My.Settings.level = 15 Then
            rankicon.BackgroundImage = My.Resources.Csgo_rank_level15
            ranktitle.Text = "Master Sergeant Rank"
        ElseIf My.Settings.level = 16 Then
            rankicon.BackgroundImage = My.Resources.Csgo_rank_level16
            ranktitle.Text = "Master Sergeant Rank"
        ElseIf My.Settings.level = 17 Then
            rankicon.BackgroundImage = My.Resources.Csgo_rank_level17
            ranktitle.Text = "Sergeant Major Rank"
        ElseIf My.Settings.level = 18 Then
            rankicon.BackgroundImage = My.Resources.Csgo_rank_level18
            ranktitle.Text = "Sergeant Major Rank"
        ElseIf My.Settings.level = 19 Then
            rankicon.BackgroundImage = My.Resources.Csgo_rank_level19
            ranktitle.Text = "Sergeant Major Rank"
        ElseIf My.Settings.level = 20 Then
            rankicon.BackgroundImage = My.Resources.Csgo_rank_level20
            ranktitle.Text = "Sergeant Major Rank"
        ElseIf My.Settings.level = 21 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel21
            ranktitle.Text = "Lieutenant Rank"
        ElseIf My.Settings.level = 22 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel22
            ranktitle.Text = "Lieutenant Rank"
        ElseIf My.Settings.level = 23 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel23
            ranktitle.Text = "Lieutenant Rank"
        ElseIf My.Settings.level = 24 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel24
            ranktitle.Text = "Lieutenant Rank"
        ElseIf My.Settings.level = 25 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel25
            ranktitle.Text = "Captain Rank"
        ElseIf My.Settings.level = 26 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel26
            ranktitle.Text = "Captain Rank"
        ElseIf My.Settings.level = 27 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel27
            ranktitle.Text = "Captain Rank"
        ElseIf My.Settings.level = 28 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel28
            ranktitle.Text = "Captain Rank"
        ElseIf My.Settings.level = 29 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel29
            ranktitle.Text = "Major Rank"
        ElseIf My.Settings.level = 30 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel30
            ranktitle.Text = "Major Rank"
        ElseIf My.Settings.level = 31 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel31
            ranktitle.Text = "Major Rank"
        ElseIf My.Settings.level = 32 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel32
            ranktitle.Text = "Major Rank"
        ElseIf My.Settings.level = 33 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel33
            ranktitle.Text = "Colonel Rank"
        ElseIf My.Settings.level = 34 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel34
            ranktitle.Text = "Colonel Rank"
        ElseIf My.Settings.level = 35 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel35
            ranktitle.Text = "Colonel Rank"
        ElseIf My.Settings.level = 36 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel36
            ranktitle.Text = "Brigadier General Rank"
        ElseIf My.Settings.level = 37 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel37
            ranktitle.Text = "Major General Rank"
        ElseIf My.Settings.level = 38 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel38
            ranktitle.Text = "Lieutenant General Rank"
        ElseIf My.Settings.level = 39 Then
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel39
            ranktitle.Text = "General Rank"
        ElseIf My.Settings.level >= 40 Then
            ' Reaching 40 or higher ends progression: the xp timer stops, the stored level is
            ' clamped to 40 while the level field keeps its value, maxlevel is set, xpmultiplier
            ' drops to 0 and the bar is forced full, overriding the percentage set above.
            xptimer.Enabled = False
            My.Settings.level = 40
            rankicon.BackgroundImage = My.Resources.Csgo_ranklevel40
            ranktitle.Text = "Global General Rank"
            My.Settings.maxlevel = True
            xpmultiplier = 0
            ProgressBar2.Value = 100
        End If

        ' Puts ranklabel on the same row as ranktitle, shifted right by an offset for each band:
        ' 80 for levels up to 12, 120 for 13–20, 75 for 21–35 and 120 for 36–40. Levels at or
        ' below 0 fall into the first band, and levels above 40 were already clamped to 40.
        If My.Settings.level <= 12 Then
            ranklabel.Location = New Point((ranktitle.Location.X + 80), (ranktitle.Location.Y))
        ElseIf My.Settings.level <= 20 Then
            ranklabel.Location = New Point((ranktitle.Location.X + 120), (ranktitle.Location.Y))
        ElseIf My.Settings.level <= 35 Then
            ranklabel.Location = New Point((ranktitle.Location.X + 75), (ranktitle.Location.Y))
        ElseIf My.Settings.level <= 40 Then
            ranklabel.Location = New Point((ranktitle.Location.X + 120), (ranktitle.Location.Y))
        End If

        ' Persists level, xp and xpneeded and, at the cap, the clamped level and the maxlevel
        ' flag. Without this call the changes live only in memory.
        My.Settings.Save()
    End Sub

#End Region

#Region "MEANIE LOBBYS"

#End Region

#Region "stattrak's"
    ''' <summary>
    ''' Picks the StatTrak or plain form of a case item already placed in thecaseloot_stattrak and
    ''' thecaseloot. Because stattrakchance is drawn from 1 up, trakget works as the StatTrak odds
    ''' out of roughly traknot. For example, with trakget 10 and traknot 100, a draw of 7 gives
    ''' thecaseloot_stattrak and a draw of 42 gives thecaseloot.
    ''' </summary>
    Sub stattrakrandomizer()
        stattrakchance = RND.Next(1, traknot)
        If stattrakchance <= trakget Then
            fromcaselootgot = thecaseloot_stattrak
        ElseIf stattrakchance <= traknot Then
            fromcaselootgot = thecaseloot
        End If
    End Sub
#End Region

#Region "Knives"
    ''' <summary>
    ''' Rolls a standard knife by drawing skintype and the knife model first, then running a
    ''' separate StatTrak roll. That roll uses the same trakget test as stattrakrandomizer to choose
    ''' the prefixed or plain name for knifeloot.
    ''' </summary>
    Sub kniferandom()
        ' If RND is a System.Random, whose Next excludes its upper bound, skintype lands in 1 to
        ' 13, just below chromaknife's range of 14 to 19.
        skintype = RND.Next(1, 14) 'these set skintype up here coz you need to get both no matter what
        ' drop chooses one of five models, matching the five branches. A value outside 1–5 would
        ' leave knifeloot unchanged from the previous roll.
        drop = RND.Next(1, 6)
        If drop = 1 Then 'bay
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                ' StatTrak names here end in an underscore ("stattrakbay_"), unlike the chroma
                ' names in chromaknife. Code that joins knifeloot with skintype therefore gets
                ' different strings for the two kinds.
                knifeloot = "stattrakbay_"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "bay"
            End If
        ElseIf drop = 2 Then 'flip
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakflip_"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "flip"
            End If
        ElseIf drop = 3 Then 'gut
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakgut_"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "gut"
            End If
        ElseIf drop = 4 Then 'karambit
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakkaram_"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "karam"
            End If
        ElseIf drop = 5 Then 'm9
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakm9bay_"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "m9bay"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same model and StatTrak rolls as kniferandom, but skintype starts at 14, so chroma
    ''' skins never overlap the standard ones. Its StatTrak names also carry no trailing underscore.
    ''' </summary>
    Sub chromaknife()
        skintype = RND.Next(14, 20)
        drop = RND.Next(1, 6)
        If drop = 1 Then 'bay
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakbay"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "bay"
            End If
        ElseIf drop = 2 Then 'flip
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakflip"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "flip"
            End If
        ElseIf drop = 3 Then 'gut
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakgut"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "gut"
            End If
        ElseIf drop = 4 Then 'karambit
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakkaram"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "karam"
            End If
        ElseIf drop = 5 Then 'm9
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                knifeloot = "stattrakm9bay"
            ElseIf stattrakchance <= traknot Then
                knifeloot = "m9bay"
            End If
        End If
    End Sub

#End Region

#Region "random loot for containers"

#Region "Not Cache"
    ''' <summary>
    ''' Rolls one item index for a regular case into theloot. chance is drawn from 1 up and checked
    ''' against the cumulative thresholds knifedrop, covertdrop, classifieddrop and restricted in
    ''' that order; since the first match wins, they must ascend. With thresholds 1, 5, 20 and 50
    ''' and an overallchancedrop of 100, a chance of 12 skips knife and covert and draws a
    ''' classified index.
    ''' </summary>
    Sub randomtest()
        chance = RND.Next(1, overallchancedrop)
        If chance <= knifedrop Then
            ' When both bounds are equal, System.Random.Next returns that bound, so a knife roll
            ' always yields knifedroploot itself.
            theloot = RND.Next(knifedroploot, knifedroploot)
        ElseIf chance <= covertdrop Then
            ' Each tier draws from the top of the tier below up to its own max. Item indices must
            ' therefore be laid out contiguously from milspecdroploot_min through
            ' covertdroploot_max, with the rarest items last.
            theloot = RND.Next(classifieddroploot_max, covertdroploot_max)
        ElseIf chance <= classifieddrop Then
            theloot = RND.Next(restricteddroploot_max, classifieddroploot_max)
        ElseIf chance <= restricted Then
            theloot = RND.Next(milspecdroploot_max, restricteddroploot_max)
        ElseIf chance <= overallchancedrop Then
            theloot = RND.Next(milspecdroploot_min, milspecdroploot_max)
        End If
    End Sub
#End Region

#Region "Cache"
    ''' <summary>
    ''' Rolls one Cache item index across three tiers. It first sets the shared overallchancedrop to
    ''' dropindustrial, and that value remains for any later roll such as randomtest.
    ''' </summary>
    Sub randomcache()
        overallchancedrop = dropindustrial
        chance = RND.Next(1, overallchancedrop)
        ' Thresholds are tested as restricted, dropmilspec, dropindustrial and must ascend in that
        ' order. For example, with 5, 30 and 100, a chance of 17 yields a mil-spec index between
        ' industrialdroploot_max and milspecdroploot_max.
        If chance <= restricted Then
            ' The +1 keeps restricteddroploot_max itself drawable when Next excludes its upper
            ' bound, as System.Random does. The other tiers stop one short of their max.
            theloot = RND.Next(milspecdroploot_max, restricteddroploot_max + 1)
        ElseIf chance <= dropmilspec Then
            theloot = RND.Next(industrialdroploot_max, milspecdroploot_max)
        ElseIf chance <= dropindustrial Then
            theloot = RND.Next(industrialdroploot_min, industrialdroploot_max)
        End If
    End Sub

    ''' <summary>
    ''' Disables PictureBox88, PictureBox76 and Button2, which stay disabled after this returns,
    ''' then fills the slots with Cache rolls.
    ''' </summary>
    Sub populatecache()

        PictureBox88.Enabled = False
        PictureBox76.Enabled = False
        Button2.Enabled = False

        ' Each randomcache call overwrites theloot, so its value has to be copied into a slot
        ' before the next call.
        randomcache()
        Random1 = theloot
        randomcache()
        Random2 = theloot
        randomcache()
        Random3 = theloot
        randomcache()
        Random4 = theloot
        randomcache()
        Random5 = theloot
        randomcache()
        Random6 = theloot
        randomcache()
        Random7 = theloot
        randomcache()
        Random8 = theloot
        randomcache()
        Random9 = theloot
        randomcache()
        Random10 = theloot
        randomcache()
        Random11 = theloot
        randomcache()
        Random12 = theloot
        randomcache()
        Random13 = theloot
        randomcache()
        Random14 = theloot
        randomcache()
        Random15 = theloot
        randomcache()
        Random16 = theloot
        randomcache()
        Random17 = theloot
        randomcache()
        Random18 = theloot
        randomcache()
        Random19 = theloot
        randomcache()
        ' The assignments skip from Random19 to Random21, so Random20 is not set here and keeps
        ' whatever value it had.
        Random21 = theloot
        randomcache()
        Random22 = theloot
        randomcache()
        Random23 = theloot
        randomcache()
        Random24 = theloot
        randomcache()
        Random25 = theloot
        randomcache()
        Random26 = theloot
        randomcache()
        Random27 = theloot
        randomcache()
        Random28 = theloot
        randomcache()
        Random29 = theloot
        randomcache()
        Random30 = theloot
        randomcache()
        Random31 = theloot
        randomcache()
        Random32 = theloot
        randomcache()
        Random33 = theloot
        randomcache()
        Random34 = theloot
        randomcache()
        Random35 = theloot
        randomcache()
        Random36 = theloot
        randomcache()
        Random37 = theloot
        randomcache()
        Random38 = theloot
        randomcache()
        Random39 = theloot
        randomcache()
        Random40 = theloot
        randomcache()
        Random41 = theloot
        randomcache()
        Random42 = theloot
        randomcache()
        Random43 = theloot
        randomcache()
        Random44 = theloot
        randomcache()
        Random45 = theloot
        randomcache()
        Random46 = theloot
        randomcache()
        Random47 = theloot
        randomcache()
        Random48 = theloot
        randomcache()
        Random49 = theloot
        randomcache()
        Random50 = theloot
        randomcache()
        Random51 = theloot
        randomcache()
        Random52 = theloot
        randomcache()
        Random53 = theloot
        randomcache()
        Random54 = theloot
        randomcache()
        Random55 = theloot
        randomcache()
        Random56 = theloot
        randomcache()
        Random57 = theloot
        randomcache()
        Random58 = theloot
        randomcache()
    End Sub
#End Region

#Region "Cobblestones"
    ''' <summary>
    ''' Rolls one Cobblestone item index across five tiers, setting the shared overallchancedrop to
    ''' dropconsumer and covertdrop to 10. Both values stay changed afterwards, so a later
    ''' randomtest uses a covert threshold of 10 unless something resets it.
    ''' </summary>
    Sub randomcobble()
        overallchancedrop = dropconsumer
        covertdrop = 10

        chance = RND.Next(1, overallchancedrop)
        ' Thresholds are tested as covertdrop, classifieddrop, dropmilspec, dropindustrial,
        ' dropconsumer and must ascend in that order. For example, with covertdrop 10 and
        ' classifieddrop 30, a chance of 25 draws a classified index between
        ' restricteddroploot_max and classifieddroploot_max.
        If chance <= covertdrop Then
            theloot = RND.Next(classifieddroploot_max, covertdroploot_max)
        ElseIf chance <= classifieddrop Then
            theloot = RND.Next(restricteddroploot_max, classifieddroploot_max)
        ElseIf chance <= dropmilspec Then
            theloot = RND.Next(industrialdroploot_max, milspecdroploot_max)
        ElseIf chance <= dropindustrial Then
            theloot = RND.Next(consumerdroploot_max, industrialdroploot_max)
        ElseIf chance <= dropconsumer Then
            ' Consumer items, the commonest tier, take the lowest indices, from
            ' consumerdroploot_min up to consumerdroploot_max.
            theloot = RND.Next(consumerdroploot_min, consumerdroploot_max)
        End If
    End Sub
#End Region


#End Region
End Class
