' Rolls loot indices for a spinning reel of item slots and settles the final item of a weapon
' case. Each per-map random method picks a rarity tier by testing one chance roll against
' cumulative thresholds. It then writes an index from that tier's band into the shared field
' theloot, and the matching populate method copies successive results into Random1 onward. wepcase
' sets band limits and name prefixes, then runs randomizespin, randomizestattrakspin,
' spinningskins and randomizeknife in that order before showing and saving the result. Methods
' pass results only through shared form fields such as theloot, fromcaselootgot and lootgot, so
' call order decides what each step reads.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the reel slots for this map by calling randomcobble once per slot and copying theloot
    ''' into Random1 through Random58 in turn. It makes 58 calls but stores 57 values, because
    ''' Random20 is not assigned and the result of the last call is left in theloot rather than
    ''' stored in a slot.
    ''' </summary>
    Public Sub populatecobble()
        ' The two picture boxes and Button2 are switched off before any roll; none of the methods
        ' in this file switch them back on, so re-enabling them is left to whatever code ends the
        ' spin.
        PictureBox88.Enabled = False
        PictureBox76.Enabled = False
        Button2.Enabled = False
        ' Each roll reports through the shared field theloot, so the copy on the next line has to
        ' follow its call directly; two calls in a row would lose the first result.
        randomcobble()
        Random1 = theloot
        randomcobble()
        Random2 = theloot
        randomcobble()
        Random3 = theloot
        randomcobble()
        Random4 = theloot
        randomcobble()
        Random5 = theloot
        randomcobble()
        Random6 = theloot
        randomcobble()
        Random7 = theloot
        randomcobble()
        Random8 = theloot
        randomcobble()
        Random9 = theloot
        randomcobble()
        Random10 = theloot
        randomcobble()
        Random11 = theloot
        randomcobble()
        Random12 = theloot
        randomcobble()
        Random13 = theloot
        randomcobble()
        Random14 = theloot
        randomcobble()
        Random15 = theloot
        randomcobble()
        Random16 = theloot
        randomcobble()
        Random17 = theloot
        randomcobble()
        Random18 = theloot
        randomcobble()
        Random19 = theloot
        randomcobble()
        ' The numbering jumps from Random19 to Random21 here, so Random20 keeps whatever value it
        ' held before this method ran; the same gap appears in every fill method in this file.
        Random21 = theloot
        randomcobble()
        Random22 = theloot
        randomcobble()
        Random23 = theloot
        randomcobble()
        Random24 = theloot
        randomcobble()
        Random25 = theloot
        randomcobble()
        Random26 = theloot
        randomcobble()
        Random27 = theloot
        randomcobble()
        Random28 = theloot
        randomcobble()
        Random29 = theloot
        randomcobble()
        Random30 = theloot
        randomcobble()
        Random31 = theloot
        randomcobble()
        Random32 = theloot
        randomcobble()
        Random33 = theloot
        randomcobble()
        Random34 = theloot
        randomcobble()
        Random35 = theloot
        randomcobble()
        Random36 = theloot
        randomcobble()
        Random37 = theloot
        randomcobble()
        Random38 = theloot
        randomcobble()
        Random39 = theloot
        randomcobble()
        Random40 = theloot
        randomcobble()
        Random41 = theloot
        randomcobble()
        Random42 = theloot
        randomcobble()
        Random43 = theloot
        randomcobble()
        Random44 = theloot
        randomcobble()
        Random45 = theloot
        randomcobble()
        Random46 = theloot
        randomcobble()
        Random47 = theloot
        randomcobble()
        Random48 = theloot
        randomcobble()
        Random49 = theloot
        randomcobble()
        Random50 = theloot
        randomcobble()
        Random51 = theloot
        randomcobble()
        Random52 = theloot
        randomcobble()
        Random53 = theloot
        randomcobble()
        Random54 = theloot
        randomcobble()
        Random55 = theloot
        randomcobble()
        Random56 = theloot
        randomcobble()
        Random57 = theloot
        randomcobble()
        Random58 = theloot
        ' This last roll is not copied into a slot; its value stays in theloot for whatever reads
        ' it after the method returns.
        randomcobble()
    End Sub
    ''' <summary>
    ''' Picks one loot index for the dust2 reel in two stages: a chance roll chooses a rarity tier,
    ''' then a second RND.Next call picks an index inside that tier's band. Four tiers can come out
    ''' here (restricted, milspec, industrial and consumer), and the result is written to theloot
    ''' instead of being returned.
    ''' </summary>
    Public Sub randomdust2()
        ' overallchancedrop is reset from dropconsumer on every call, so the consumer threshold is
        ' also the upper argument of the chance roll; changing dropconsumer shifts the odds of
        ' every tier at once.
        overallchancedrop = dropconsumer
        chance = RND.Next(1, overallchancedrop)
        ' The tests run from rarest to commonest and the first match wins, so the thresholds act
        ' as cumulative limits and must ascend: restricted, dropmilspec, dropindustrial,
        ' dropconsumer. For instance, with limits of 5, 20, 50 and 100, a chance of 12 fails this
        ' test and lands in the milspec branch, so milspec covers rolls 6 to 20. A threshold set
        ' below the one tested before it makes its tier unreachable.
        If chance <= restricted Then
            ' Each tier's band starts at the previous tier's maximum, so the consumer, industrial,
            ' milspec and restricted bands sit end to end along one index range.
            theloot = RND.Next(milspecdroploot_max, restricteddroploot_max)


        ElseIf chance <= dropmilspec Then
            theloot = RND.Next(industrialdroploot_max, milspecdroploot_max)


        ElseIf chance <= dropindustrial Then
            theloot = RND.Next(consumerdroploot_max, industrialdroploot_max)


        ElseIf chance <= dropconsumer Then
            ' Only the commonest tier uses a separate minimum, consumerdroploot_min, which is the
            ' start of the whole index range. If chance is above dropconsumer, no branch runs and
            ' theloot keeps the value from the previous roll.
            theloot = RND.Next(consumerdroploot_min, consumerdroploot_max)

        End If
    End Sub
    ''' <summary>
    ''' Same fill sequence as populatecobble, but driven by randomdust2, so the slots hold indices
    ''' drawn with the four-tier dust2 odds.
    ''' </summary>
    Public Sub populatedust2()
        PictureBox88.Enabled = False
        PictureBox76.Enabled = False
        Button2.Enabled = False
        randomdust2()
        Random1 = theloot
        randomdust2()
        Random2 = theloot
        randomdust2()
        Random3 = theloot
        randomdust2()
        Random4 = theloot
        randomdust2()
        Random5 = theloot
        randomdust2()
        Random6 = theloot
        randomdust2()
        Random7 = theloot
        randomdust2()
        Random8 = theloot
        randomdust2()
        Random9 = theloot
        randomdust2()
        Random10 = theloot
        randomdust2()
        Random11 = theloot
        randomdust2()
        Random12 = theloot
        randomdust2()
        Random13 = theloot
        randomdust2()
        Random14 = theloot
        randomdust2()
        Random15 = theloot
        randomdust2()
        Random16 = theloot
        randomdust2()
        Random17 = theloot
        randomdust2()
        Random18 = theloot
        randomdust2()
        Random19 = theloot
        randomdust2()
        Random21 = theloot
        randomdust2()
        Random22 = theloot
        randomdust2()
        Random23 = theloot
        randomdust2()
        Random24 = theloot
        randomdust2()
        Random25 = theloot
        randomdust2()
        Random26 = theloot
        randomdust2()
        Random27 = theloot
        randomdust2()
        Random28 = theloot
        randomdust2()
        Random29 = theloot
        randomdust2()
        Random30 = theloot
        randomdust2()
        Random31 = theloot
        randomdust2()
        Random32 = theloot
        randomdust2()
        Random33 = theloot
        randomdust2()
        Random34 = theloot
        randomdust2()
        Random35 = theloot
        randomdust2()
        Random36 = theloot
        randomdust2()
        Random37 = theloot
        randomdust2()
        Random38 = theloot
        randomdust2()
        Random39 = theloot
        randomdust2()
        Random40 = theloot
        randomdust2()
        Random41 = theloot
        randomdust2()
        Random42 = theloot
        randomdust2()
        Random43 = theloot
        randomdust2()
        Random44 = theloot
        randomdust2()
        Random45 = theloot
        randomdust2()
        Random46 = theloot
        randomdust2()
        Random47 = theloot
        randomdust2()
        Random48 = theloot
        randomdust2()
        Random49 = theloot
        randomdust2()
        Random50 = theloot
        randomdust2()
        Random51 = theloot
        randomdust2()
        Random52 = theloot
        randomdust2()
        Random53 = theloot
        randomdust2()
        Random54 = theloot
        randomdust2()
        Random55 = theloot
        randomdust2()
        Random56 = theloot
        randomdust2()
        Random57 = theloot
        randomdust2()
        Random58 = theloot
        randomdust2()
    End Sub
    ''' <summary>
    ''' Inferno variant of the tier roll with three tiers only: there is no restricted branch, so
    ''' any chance at or below dropmilspec, the rarest rolls included, gives a milspec index.
    ''' </summary>
    Public Sub randominferno()
        overallchancedrop = dropconsumer
        chance = RND.Next(1, overallchancedrop)
        If chance <= dropmilspec Then
            ' Unlike the milspec branch of the other maps, the upper argument here is
            ' milspecdroploot_max + 1, which widens the band by one index; with a band end of 4,
            ' for example, the value passed becomes 5.
            theloot = RND.Next(industrialdroploot_max, milspecdroploot_max + 1)


        ElseIf chance <= dropindustrial Then
            theloot = RND.Next(consumerdroploot_max, industrialdroploot_max)


        ElseIf chance <= dropconsumer Then
            theloot = RND.Next(consumerdroploot_min, consumerdroploot_max)

        End If
    End Sub
    ''' <summary>
    ''' Fills the slots in the usual order from randominferno's three-tier odds.
    ''' </summary>
    Public Sub populateinferno()
        PictureBox88.Enabled = False
        PictureBox76.Enabled = False
        Button2.Enabled = False
        randominferno()
        Random1 = theloot
        randominferno()
        Random2 = theloot
        randominferno()
        Random3 = theloot
        randominferno()
        Random4 = theloot
        randominferno()
        Random5 = theloot
        randominferno()
        Random6 = theloot
        randominferno()
        Random7 = theloot
        randominferno()
        Random8 = theloot
        randominferno()
        Random9 = theloot
        randominferno()
        Random10 = theloot
        randominferno()
        Random11 = theloot
        randominferno()
        Random12 = theloot
        randominferno()
        Random13 = theloot
        randominferno()
        Random14 = theloot
        randominferno()
        Random15 = theloot
        randominferno()
        Random16 = theloot
        randominferno()
        Random17 = theloot
        randominferno()
        Random18 = theloot
        randominferno()
        Random19 = theloot
        randominferno()
        Random21 = theloot
        randominferno()
        Random22 = theloot
        randominferno()
        Random23 = theloot
        randominferno()
        Random24 = theloot
        randominferno()
        Random25 = theloot
        randominferno()
        Random26 = theloot
        randominferno()
        Random27 = theloot
        randominferno()
        Random28 = theloot
        randominferno()
        Random29 = theloot
        randominferno()
        Random30 = theloot
        randominferno()
        Random31 = theloot
        randominferno()
        Random32 = theloot
        randominferno()
        Random33 = theloot
        randominferno()
        Random34 = theloot
        randominferno()
        Random35 = theloot
        randominferno()
        Random36 = theloot
        randominferno()
        Random37 = theloot
        randominferno()
        Random38 = theloot
        randominferno()
        Random39 = theloot
        randominferno()
        Random40 = theloot
        randominferno()
        Random41 = theloot
        randominferno()
        Random42 = theloot
        randominferno()
        Random43 = theloot
        randominferno()
        Random44 = theloot
        randominferno()
        Random45 = theloot
        randominferno()
        Random46 = theloot
        randominferno()
        Random47 = theloot
        randominferno()
        Random48 = theloot
        randominferno()
        Random49 = theloot
        randominferno()
        Random50 = theloot
        randominferno()
        Random51 = theloot
        randominferno()
        Random52 = theloot
        randominferno()
        Random53 = theloot
        randominferno()
        Random54 = theloot
        randominferno()
        Random55 = theloot
        randominferno()
        Random56 = theloot
        randominferno()
        Random57 = theloot
        randominferno()
        Random58 = theloot
        randominferno()
    End Sub
    ''' <summary>
    ''' Uses the same four tiers, thresholds and bands as randomdust2 and randomtrain, but as its
    ''' own copy, so editing the odds of one map leaves the others unchanged.
    ''' </summary>
    Public Sub randommirage()
        overallchancedrop = dropconsumer
        chance = RND.Next(1, overallchancedrop)
        If chance <= restricted Then
            theloot = RND.Next(milspecdroploot_max, restricteddroploot_max)


        ElseIf chance <= dropmilspec Then
            theloot = RND.Next(industrialdroploot_max, milspecdroploot_max)


        ElseIf chance <= dropindustrial Then
            theloot = RND.Next(consumerdroploot_max, industrialdroploot_max)


        ElseIf chance <= dropconsumer Then
            theloot = RND.Next(consumerdroploot_min, consumerdroploot_max)

        End If
    End Sub
    ''' <summary>
    ''' Fills the slots from randommirage in the same order and with the same Random20 gap as the
    ''' other fill methods.
    ''' </summary>
    Public Sub populatemirage()
        PictureBox88.Enabled = False
        PictureBox76.Enabled = False
        Button2.Enabled = False
        randommirage()
        Random1 = theloot
        randommirage()
        Random2 = theloot
        randommirage()
        Random3 = theloot
        randommirage()
        Random4 = theloot
        randommirage()
        Random5 = theloot
        randommirage()
        Random6 = theloot
        randommirage()
        Random7 = theloot
        randommirage()
        Random8 = theloot
        randommirage()
        Random9 = theloot
        randommirage()
        Random10 = theloot
        randommirage()
        Random11 = theloot
        randommirage()
        Random12 = theloot
        randommirage()
        Random13 = theloot
        randommirage()
        Random14 = theloot
        randommirage()
        Random15 = theloot
        randommirage()
        Random16 = theloot
        randommirage()
        Random17 = theloot
        randommirage()
        Random18 = theloot
        randommirage()
        Random19 = theloot
        randommirage()
        Random21 = theloot
        randommirage()
        Random22 = theloot
        randommirage()
        Random23 = theloot
        randommirage()
        Random24 = theloot
        randommirage()
        Random25 = theloot
        randommirage()
        Random26 = theloot
        randommirage()
        Random27 = theloot
        randommirage()
        Random28 = theloot
        randommirage()
        Random29 = theloot
        randommirage()
        Random30 = theloot
        randommirage()
        Random31 = theloot
        randommirage()
        Random32 = theloot
        randommirage()
        Random33 = theloot
        randommirage()
        Random34 = theloot
        randommirage()
        Random35 = theloot
        randommirage()
        Random36 = theloot
        randommirage()
        Random37 = theloot
        randommirage()
        Random38 = theloot
        randommirage()
        Random39 = theloot
        randommirage()
        Random40 = theloot
        randommirage()
        Random41 = theloot
        randommirage()
        Random42 = theloot
        randommirage()
        Random43 = theloot
        randommirage()
        Random44 = theloot
        randommirage()
        Random45 = theloot
        randommirage()
        Random46 = theloot
        randommirage()
        Random47 = theloot
        randommirage()
        Random48 = theloot
        randommirage()
        Random49 = theloot
        randommirage()
        Random50 = theloot
        randommirage()
        Random51 = theloot
        randommirage()
        Random52 = theloot
        randommirage()
        Random53 = theloot
        randommirage()
        Random54 = theloot
        randommirage()
        Random55 = theloot
        randommirage()
        Random56 = theloot
        randommirage()
        Random57 = theloot
        randommirage()
        Random58 = theloot
        randommirage()
    End Sub
    ''' <summary>
    ''' Overpass variant with a fifth tier above restricted: a chance at or below classifieddrop
    ''' gives an index from the band that starts at restricteddroploot_max and ends at
    ''' classifieddroploot_max.
    ''' </summary>
    Public Sub randomoverpass()
        overallchancedrop = dropconsumer
        chance = RND.Next(1, overallchancedrop)
        ' classifieddrop has to be the smallest threshold because it is tested first; with limits
        ' of 1, 5, 20, 50 and 100, only a chance of 1 reaches the classified band.
        If chance <= classifieddrop Then
            theloot = RND.Next(restricteddroploot_max, classifieddroploot_max)


        ElseIf chance <= restricted Then
            theloot = RND.Next(milspecdroploot_max, restricteddroploot_max)


        ElseIf chance <= dropmilspec Then
            theloot = RND.Next(industrialdroploot_max, milspecdroploot_max)


        ElseIf chance <= dropindustrial Then
            theloot = RND.Next(consumerdroploot_max, industrialdroploot_max)


        ElseIf chance <= dropconsumer Then
            theloot = RND.Next(consumerdroploot_min, consumerdroploot_max)

        End If
    End Sub
    ''' <summary>
    ''' Fills the slots from randomoverpass, the only tier roll in this file with a classified
    ''' branch.
    ''' </summary>
    Public Sub populateoverpass()
        PictureBox88.Enabled = False
        PictureBox76.Enabled = False
        Button2.Enabled = False
        randomoverpass()
        Random1 = theloot
        randomoverpass()
        Random2 = theloot
        randomoverpass()
        Random3 = theloot
        randomoverpass()
        Random4 = theloot
        randomoverpass()
        Random5 = theloot
        randomoverpass()
        Random6 = theloot
        randomoverpass()
        Random7 = theloot
        randomoverpass()
        Random8 = theloot
        randomoverpass()
        Random9 = theloot
        randomoverpass()
        Random10 = theloot
        randomoverpass()
        Random11 = theloot
        randomoverpass()
        Random12 = theloot
        randomoverpass()
        Random13 = theloot
        randomoverpass()
        Random14 = theloot
        randomoverpass()
        Random15 = theloot
        randomoverpass()
        Random16 = theloot
        randomoverpass()
        Random17 = theloot
        randomoverpass()
        Random18 = theloot
        randomoverpass()
        Random19 = theloot
        randomoverpass()
        Random21 = theloot
        randomoverpass()
        Random22 = theloot
        randomoverpass()
        Random23 = theloot
        randomoverpass()
        Random24 = theloot
        randomoverpass()
        Random25 = theloot
        randomoverpass()
        Random26 = theloot
        randomoverpass()
        Random27 = theloot
        randomoverpass()
        Random28 = theloot
        randomoverpass()
        Random29 = theloot
        randomoverpass()
        Random30 = theloot
        randomoverpass()
        Random31 = theloot
        randomoverpass()
        Random32 = theloot
        randomoverpass()
        Random33 = theloot
        randomoverpass()
        Random34 = theloot
        randomoverpass()
        Random35 = theloot
        randomoverpass()
        Random36 = theloot
        randomoverpass()
        Random37 = theloot
        randomoverpass()
        Random38 = theloot
        randomoverpass()
        Random39 = theloot
        randomoverpass()
        Random40 = theloot
        randomoverpass()
        Random41 = theloot
        randomoverpass()
        Random42 = theloot
        randomoverpass()
        Random43 = theloot
        randomoverpass()
        Random44 = theloot
        randomoverpass()
        Random45 = theloot
        randomoverpass()
        Random46 = theloot
        randomoverpass()
        Random47 = theloot
        randomoverpass()
        Random48 = theloot
        randomoverpass()
        Random49 = theloot
        randomoverpass()
        Random50 = theloot
        randomoverpass()
        Random51 = theloot
        randomoverpass()
        Random52 = theloot
        randomoverpass()
        Random53 = theloot
        randomoverpass()
        Random54 = theloot
        randomoverpass()
        Random55 = theloot
        randomoverpass()
        Random56 = theloot
        randomoverpass()
        Random57 = theloot
        randomoverpass()
        Random58 = theloot
        randomoverpass()
    End Sub
    ''' <summary>
    ''' Train uses the same four-tier chain as randomdust2 and randommirage, with the same
    ''' thresholds and band limits.
    ''' </summary>
    Public Sub randomtrain()
        overallchancedrop = dropconsumer
        chance = RND.Next(1, overallchancedrop)
        If chance <= restricted Then
            theloot = RND.Next(milspecdroploot_max, restricteddroploot_max)


        ElseIf chance <= dropmilspec Then
            theloot = RND.Next(industrialdroploot_max, milspecdroploot_max)


        ElseIf chance <= dropindustrial Then
            theloot = RND.Next(consumerdroploot_max, industrialdroploot_max)


        ElseIf chance <= dropconsumer Then
            theloot = RND.Next(consumerdroploot_min, consumerdroploot_max)

        End If
    End Sub
    ''' <summary>
    ''' Fills the slots from randomtrain in the usual slot order.
    ''' </summary>
    Public Sub populatetrain()
        PictureBox88.Enabled = False
        PictureBox76.Enabled = False
        Button2.Enabled = False
        randomtrain()
        Random1 = theloot
        randomtrain()
        Random2 = theloot
        randomtrain()
        Random3 = theloot
        randomtrain()
        Random4 = theloot
        randomtrain()
        Random5 = theloot
        randomtrain()
        Random6 = theloot
        randomtrain()
        Random7 = theloot
        randomtrain()
        Random8 = theloot
        randomtrain()
        Random9 = theloot
        randomtrain()
        Random10 = theloot
        randomtrain()
        Random11 = theloot
        randomtrain()
        Random12 = theloot
        randomtrain()
        Random13 = theloot
        randomtrain()
        Random14 = theloot
        randomtrain()
        Random15 = theloot
        randomtrain()
        Random16 = theloot
        randomtrain()
        Random17 = theloot
        randomtrain()
        Random18 = theloot
        randomtrain()
        Random19 = theloot
        randomtrain()
        Random21 = theloot
        randomtrain()
        Random22 = theloot
        randomtrain()
        Random23 = theloot
        randomtrain()
        Random24 = theloot
        randomtrain()
        Random25 = theloot
        randomtrain()
        Random26 = theloot
        randomtrain()
        Random27 = theloot
        randomtrain()
        Random28 = theloot
        randomtrain()
        Random29 = theloot
        randomtrain()
        Random30 = theloot
        randomtrain()
        Random31 = theloot
        randomtrain()
        Random32 = theloot
        randomtrain()
        Random33 = theloot
        randomtrain()
        Random34 = theloot
        randomtrain()
        Random35 = theloot
        randomtrain()
        Random36 = theloot
        randomtrain()
        Random37 = theloot
        randomtrain()
        Random38 = theloot
        randomtrain()
        Random39 = theloot
        randomtrain()
        Random40 = theloot
        randomtrain()
        Random41 = theloot
        randomtrain()
        Random42 = theloot
        randomtrain()
        Random43 = theloot
        randomtrain()
        Random44 = theloot
        randomtrain()
        Random45 = theloot
        randomtrain()
        Random46 = theloot
        randomtrain()
        Random47 = theloot
        randomtrain()
        Random48 = theloot
        randomtrain()
        Random49 = theloot
        randomtrain()
        Random50 = theloot
        randomtrain()
        Random51 = theloot
        randomtrain()
        Random52 = theloot
        randomtrain()
        Random53 = theloot
        randomtrain()
        Random54 = theloot
        randomtrain()
        Random55 = theloot
        randomtrain()
        Random56 = theloot
        randomtrain()
        Random57 = theloot
        randomtrain()
        Random58 = theloot
        randomtrain()
    End Sub
    ''' <summary>
    ''' Fills the reel for the weapon case in the same slot order as the map fills, but each slot
    ''' comes from randomtest. wepcase calls it first, and the value its last call leaves in theloot
    ''' is what randomizeknife finds later, unless randomizestattrakspin or spinningskins change
    ''' theloot in between.
    ''' </summary>
    Public Sub randomizespin()
        PictureBox88.Enabled = False
        PictureBox76.Enabled = False
        Button2.Enabled = False
        randomtest()
        Random1 = theloot
        randomtest()
        Random2 = theloot
        randomtest()
        Random3 = theloot
        randomtest()
        Random4 = theloot
        randomtest()
        Random5 = theloot
        randomtest()
        Random6 = theloot
        randomtest()
        Random7 = theloot
        randomtest()
        Random8 = theloot
        randomtest()
        Random9 = theloot
        randomtest()
        Random10 = theloot
        randomtest()
        Random11 = theloot
        randomtest()
        Random12 = theloot
        randomtest()
        Random13 = theloot
        randomtest()
        Random14 = theloot
        randomtest()
        Random15 = theloot
        randomtest()
        Random16 = theloot
        randomtest()
        Random17 = theloot
        randomtest()
        Random18 = theloot
        randomtest()
        Random19 = theloot
        randomtest()
        Random21 = theloot
        randomtest()
        Random22 = theloot
        randomtest()
        Random23 = theloot
        randomtest()
        Random24 = theloot
        randomtest()
        Random25 = theloot
        randomtest()
        Random26 = theloot
        randomtest()
        Random27 = theloot
        randomtest()
        Random28 = theloot
        randomtest()
        Random29 = theloot
        randomtest()
        Random30 = theloot
        randomtest()
        Random31 = theloot
        randomtest()
        Random32 = theloot
        randomtest()
        Random33 = theloot
        randomtest()
        Random34 = theloot
        randomtest()
        Random35 = theloot
        randomtest()
        Random36 = theloot
        randomtest()
        Random37 = theloot
        randomtest()
        Random38 = theloot
        randomtest()
        Random39 = theloot
        randomtest()
        Random40 = theloot
        randomtest()
        Random41 = theloot
        randomtest()
        Random42 = theloot
        randomtest()
        Random43 = theloot
        randomtest()
        Random44 = theloot
        randomtest()
        Random45 = theloot
        randomtest()
        Random46 = theloot
        randomtest()
        Random47 = theloot
        randomtest()
        Random48 = theloot
        randomtest()
        Random49 = theloot
        randomtest()
        Random50 = theloot
        randomtest()
        Random51 = theloot
        randomtest()
        Random52 = theloot
        randomtest()
        Random53 = theloot
        randomtest()
        Random54 = theloot
        randomtest()
        Random55 = theloot
        randomtest()
        Random56 = theloot
        randomtest()
        Random57 = theloot
        randomtest()
        Random58 = theloot
        ' The result of this last call is not stored in a slot and stays in theloot for the steps
        ' that follow in wepcase.
        randomtest()
    End Sub
    ''' <summary>
    ''' Builds a second set of slot values, stattrakRandom1 onward, by copying fromcaselootgot after
    ''' each stattrakrandomizer call, with the same 58 calls, 57 stores and missing slot 20 as the
    ''' other fills. It leaves the picture boxes and Button2 alone; when wepcase runs it,
    ''' randomizespin has already disabled them.
    ''' </summary>
    Public Sub randomizestattrakspin()

        ' The result travels through the string field fromcaselootgot rather than theloot, so each
        ' slot receives whatever that field holds right after the call.
        stattrakrandomizer()
        stattrakRandom1 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom2 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom3 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom4 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom5 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom6 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom7 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom8 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom9 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom10 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom11 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom12 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom13 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom14 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom15 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom16 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom17 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom18 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom19 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom21 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom22 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom23 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom24 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom25 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom26 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom27 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom28 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom29 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom30 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom31 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom32 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom33 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom34 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom35 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom36 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom37 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom38 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom39 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom40 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom41 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom42 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom43 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom44 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom45 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom46 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom47 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom48 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom49 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom50 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom51 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom52 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom53 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom54 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom55 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom56 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom57 = fromcaselootgot
        stattrakrandomizer()
        stattrakRandom58 = fromcaselootgot
        ' The fromcaselootgot value from this last call is not stored; randomizeknife, which
        ' wepcase runs after spinningskins, may replace it.
        stattrakrandomizer()
    End Sub
    ''' <summary>
    ''' Settles the final item from theloot. The knife index leads to a separate knife roll, and any
    ''' other index gets a stattrak-or-plain decision. Results go into lootgot (the item as text)
    ''' and fromcaselootgot (the resource-name prefix), which wepcase then uses to pick the image.
    ''' </summary>
    Public Sub randomizeknife()

        ' theloot must already hold the spin result; with the limits wepcase sets, knifedroploot
        ' is 10, so only a final value of 10 takes this branch.
        If theloot = knifedroploot Then
            ' kniferandom reports through skintype and knifeloot, which are read straight after it
            ' returns.
            kniferandom()
            lootgot = CStr(skintype)
            fromcaselootgot = knifeloot
        Else
            ' For a normal item, lootgot is just the index as text, for example 5 becomes "5".
            lootgot = CStr(theloot)
            ' A second roll decides the stattrak variant: a chance at or below trakget picks
            ' thecaseloot_stattrak, and a higher value up to traknot picks thecaseloot. For
            ' instance, with trakget 10 and traknot 100, a roll of 7 gives the stattrak prefix and
            ' 42 the plain one.
            stattrakchance = RND.Next(1, traknot)
            If stattrakchance <= trakget Then
                fromcaselootgot = thecaseloot_stattrak
            ElseIf stattrakchance <= traknot Then
                fromcaselootgot = thecaseloot
            End If

        End If
    End Sub
    ''' <summary>
    ''' Opens one weapon case: it sets the tier bands and the case's resource-name prefixes, then
    ''' runs the reel fills and the final-item roll in a fixed order. After that it shows the result
    ''' in PictureBox20, records it with addloot and saves theloot to the user settings. The order
    ''' matters because each step reads shared fields written by the one before.
    ''' </summary>
    Public Sub wepcase()
        ' Band limits for this case: milspec indices start at 1 and end at 4, restricted ends at
        ' 7, and classified and covert both end at 9, which leaves index 10 for knifedroploot.
        milspecdroploot_min = 1
        milspecdroploot_max = 4
        restricteddroploot_max = 7
        classifieddroploot_max = 9
        covertdroploot_max = 9
        knifedroploot = 10
        ' These strings are joined to the loot index to form resource names, so they must match
        ' the names of the embedded images; with theloot 5 the plain prefix gives wepcase5.
        thecaseloot = "wepcase"
        thecaseloot_stattrak = "stattrakwepcase"
        ' randomizespin leaves its final roll in theloot, randomizestattrakspin fills the stattrak
        ' slots, spinningskins runs next, and randomizeknife then reads theloot to settle the
        ' item; reordering these changes what randomizeknife and the image lookup see.
        randomizespin()
        randomizestattrakspin()
        spinningskins()
        randomizeknife()
        ' A knife uses the fixed wepcase prefix instead of fromcaselootgot, which holds knifeloot
        ' at this point, so with the limits above a knife shows the resource named wepcase10.
        If theloot = knifedroploot Then
            PictureBox20.Image = My.Resources.ResourceManager.GetObject("wepcase" & theloot.ToString())
        Else
            ' Here the prefix depends on the stattrak roll: theloot 5 gives stattrakwepcase5 or
            ' wepcase5. ResourceManager.GetObject returns Nothing for a name with no resource,
            ' which leaves PictureBox20 without an image.
            PictureBox20.Image = My.Resources.ResourceManager.GetObject(fromcaselootgot & theloot.ToString())
        End If
        ' imagestretch comes after the new image is assigned to PictureBox20, and addloot follows
        ' once lootgot and fromcaselootgot hold the settled item.
        imagestretch()
        addloot()
        ' The final loot index goes into the lootget user setting, and Save writes the user
        ' settings out so the value survives a restart; without Save the change would last only
        ' for this run.
        My.Settings.lootget = theloot
        My.Settings.Save()
    End Sub
End Class
