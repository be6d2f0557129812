Partial Public NotInheritable Class tradecontract
    Inherits Form


    ''' <summary>
    ''' Adds one tile to the five-per-row grid in Panel1 for the item just chosen in tradeListBox1.
    ''' The tile carries the item's grade and price in its Tag. Tile position comes from
    ''' startlocationx, startlocationy and inventorynewline. These are fields on the form, so the
    ''' layout carries over from one selection to the next. Nothing here moves them back to the
    ''' first tile slot. Any code that clears the tiles has to reset all three, or new tiles land
    ''' after the old positions.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tradeListBox1.SelectedIndexChanged
        ' Scroll the panel back to its origin before any Location is set. A control added to a
        ' scrolled panel takes its Location relative to the visible area, not the panel's origin.
        ' Without this reset, a new tile would sit off the grid by the current scroll amount.
        Panel1.AutoScrollPosition = New Point(0, 0)
        ' Wrap to a new row before placing, once five tiles fill the current row. The counter only
        ' goes up when a tile is actually added, so the sixth tile starts the second row. Rows are
        ' 135 pixels apart, the same step used across a row.
        If inventorynewline >= 5 Then
            ' Example: tiles 1 to 5 sit at x = 5, 140, 275, 410 and 545 on one row. Tile 6 goes to
            ' x = 5 with y raised by 135.
            startlocationy += 135
            ' Reset to zero rather than one, because the increment after a tile is placed brings
            ' it back to one. Trace: five tiles leave the counter at 5. The sixth call resets it
            ' to 0 here, places the tile and ends at 1, so five more tiles fit before the next
            ' wrap.
            inventorynewline = 0
            ' 5 is the x of the first slot in every row. Trace with deletegun True and the counter
            ' at 5: the wrap runs, y rises by 135 and the counter drops to 0, but no tile is
            ' placed. The next selection that places a tile sees 0, skips the wrap and lands at x
            ' = 5 on that new row, so no empty row is left behind.
            startlocationx = 5

        End If

        ' Each call builds its own PictureBox, so every placed tile is a separate control with its
        ' own Location, Name and Tag.
        Dim pic As New PictureBox

        ' While deletegun is True, a selection adds no tile and leaves the grid counters alone.
        ' The row wrap above can still have run.
        If deletegun = True Then
        ElseIf (tradeListBox1.Items.Count > 0) Then

            ' Each list entry is split on commas. Field 0 is the item name. It serves as the
            ' resource key, the tile's Name and the grade lookup key. Field 1 is the price copied
            ' into the Tag. An entry needs at least one comma, or reading field 1 further down
            ' throws IndexOutOfRangeException. Fields after index 1 are ignored.
            aryTextFile = tradeListBox1.SelectedItem.ToString.Split(","c)
            ' Inside the branch, this reset runs just before the tile's Location is set. The reset
            ' at the top runs on every call, including calls that place nothing.
            Panel1.AutoScrollPosition = New Point(0, 0)


            ' AllowDrop makes the tile able to receive drag-and-drop events. The only handler this
            ' method attaches to it is Click.
            pic.AllowDrop = True
            ' ResourceManager.GetObject looks the name up exactly as given and returns Nothing
            ' when no resource has that name. The tile is then still added, showing only its white
            ' background.
            pic.Image = My.Resources.ResourceManager.GetObject(aryTextFile(0))
            ' StretchImage scales every picture to the full tile size, whatever its aspect ratio.
            pic.SizeMode = PictureBoxSizeMode.StretchImage
            ' The location is taken before the column step below, so startlocationx always holds
            ' the position of the next free slot.
            pic.Location = New Point(startlocationx, startlocationy)
            ' The step of 135 is the tile width of 120 plus a 15-pixel gap. If the tile size
            ' changes, this step and the row step of 135 above need to change with it.
            startlocationx += 135
            ' The tile is not in Panel1 yet, so the order of these property sets moves nothing on
            ' screen. With StretchImage, 120 by 120 is the size every image is drawn at.
            pic.Size = New Size(120, 120)
            ' White shows through when the resource is missing or the image has transparent areas.
            pic.BackColor = Color.White
            ' Set before the tile joins Panel1, so it shows as soon as Controls.Add runs.
            pic.Visible = True
            ' Tiles are 120 pixels wide on a 135-pixel step in both directions, which leaves a
            ' 15-pixel gap. No two tiles overlap, so their stacking order does not change what is
            ' visible.
            pic.BringToFront()
            ' The hand cursor marks the tile as clickable, which matches the Click handler
            ' attached to it further down.
            pic.Cursor = System.Windows.Forms.Cursors.Hand
            ' Choosing the same item twice gives two tiles with the same Name. A Controls
            ' collection allows this, but a lookup by name returns only the first match.
            pic.Name = aryTextFile(0)


            ' Grade lookup. Every If below is checked in turn, because none is an ElseIf. Each key
            ' appears once, so at most one assignment fires. Matching is whole-string equality:
            ' "bay1" does not match "bay10" or "m9bay1". With the default Option Compare Binary it
            ' is also case-sensitive. If no key matches, wepgrade is not assigned here, and the
            ' Tag gets whatever value it already held. For train: 1 to 6 are consumer, 7 to 12
            ' industrial, 13 and 14 milspec, and 15 classified. This set has no restricted entry.
            If aryTextFile(0) = "train_1" Then
                ' First consumer key of the train set. For the entry "train_1,0.05", field 0 is
                ' "train_1", this line fires, and the Tag becomes "consumer,0.05".
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "train_2" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "train_3" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "train_4" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "train_5" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "train_6" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "train_7" Then
                ' train_6 is the last consumer key and train_7 is the first industrial one. The
                ' entry "train_7,0.12" gives the Tag "industrial,0.12".
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "train_8" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "train_9" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "train_10" Then
                ' Matching is on the whole field, so "train_10" fires here and not on "train_1",
                ' even though "train_1" is a prefix of it.
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "train_11" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "train_12" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "train_13" Then
                ' First milspec key of train. The entry "train_13,1.40" gives the Tag
                ' "milspec,1.40".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "train_14" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "train_15" Then
                ' Highest train key. No key in the lookup equals "train_16", so an entry with that
                ' name gets no assignment from any block.
                wepgrade = "classified"
            End If

            ' For overpass: 1 to 5 are consumer, 6 to 9 industrial, 10 to 12 milspec, 13 and 14
            ' restricted, and 15 classified.
            If aryTextFile(0) = "overpass_1" Then
                ' First overpass key. An entry with a space before the comma, such as "overpass_1
                ' ,0.08", keeps the space in field 0 and matches no key.
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "overpass_2" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "overpass_3" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "overpass_4" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "overpass_5" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "overpass_6" Then
                ' overpass_5 closes the consumer range and overpass_6 opens industrial, one key
                ' earlier than in the train set.
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "overpass_7" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "overpass_8" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "overpass_9" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "overpass_10" Then
                ' First milspec key of overpass. The entry "overpass_10,0.90" gives the Tag
                ' "milspec,0.90".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "overpass_11" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "overpass_12" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "overpass_13" Then
                ' Overpass is the first set in the lookup with a restricted grade. Keys 13 and 14
                ' land on this line and the next one.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "overpass_14" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "overpass_15" Then
                ' The single classified key of overpass. The entry "overpass_15,9.00" gives the
                ' Tag "classified,9.00".
                wepgrade = "classified"
            End If


            ' For mirage: 1 to 6 are consumer, 7 to 11 industrial, 12 to 14 milspec, and 15
            ' restricted.
            If aryTextFile(0) = "mirage_1" Then
                ' First mirage key. Split keeps the price text exactly as written, so "mirage_1,
                ' 0.04" with a space after the comma gives the Tag "consumer, 0.04".
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "mirage_2" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "mirage_3" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "mirage_4" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "mirage_5" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "mirage_6" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "mirage_7" Then
                ' mirage_7 opens industrial, the same boundary as in the train set.
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "mirage_8" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "mirage_9" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "mirage_10" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "mirage_11" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "mirage_12" Then
                ' mirage_12 to mirage_14 share this grade. mirage_11 just above is still
                ' industrial.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "mirage_13" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "mirage_14" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "mirage_15" Then
                ' Mirage tops out at restricted, where overpass and train reach classified. The
                ' entry "mirage_15,6.10" gives the Tag "restricted,6.10".
                wepgrade = "restricted"
            End If

            ' Inferno has only six keys: 1 and 2 are consumer, 3 and 4 industrial, and 5 and 6
            ' milspec.
            If aryTextFile(0) = "inferno_1" Then
                ' Inferno is the shortest map set. The entry "inferno_1,0.03" gives the Tag
                ' "consumer,0.03".
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "inferno_2" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "inferno_3" Then
                ' Industrial starts at the third key here, much earlier than in the fifteen-key
                ' sets.
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "inferno_4" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "inferno_5" Then
                ' First milspec key of inferno. inferno_5 and inferno_6 share it.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "inferno_6" Then
                ' Last inferno key. "inferno_7" and higher match no key in the lookup.
                wepgrade = "milspec"
            End If

            ' For dust2: 1 to 6 are consumer, 7 to 11 industrial, 12 to 14 milspec, and 15
            ' restricted.
            If aryTextFile(0) = "dust2_1" Then
                ' The digit in "dust2" is part of the key, so "dust2_1" and "dust_1" are different
                ' strings. Only "dust2_1" is tested.
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "dust2_2" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "dust2_3" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "dust2_4" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "dust2_5" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "dust2_6" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "dust2_7" Then
                ' dust2_7 to dust2_11 are industrial, the same ranges as mirage.
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "dust2_8" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "dust2_9" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "dust2_10" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "dust2_11" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "dust2_12" Then
                ' First milspec key of dust2. The entry "dust2_12,2.20" gives the Tag
                ' "milspec,2.20".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "dust2_13" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "dust2_14" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "dust2_15" Then
                ' Top dust2 key, restricted, as in mirage.
                wepgrade = "restricted"
            End If

            ' For cobblestone: 1 to 5 are consumer, 6 to 9 industrial, 10 and 11 milspec, 12 and
            ' 13 restricted, 14 classified, and 15 covert.
            If aryTextFile(0) = "cobblestone_1" Then
                ' First cobblestone key. The entry "cobblestone_1,0.06" gives the Tag
                ' "consumer,0.06".
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "cobblestone_2" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "cobblestone_3" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "cobblestone_4" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "cobblestone_5" Then
                wepgrade = "consumer"
            End If
            If aryTextFile(0) = "cobblestone_6" Then
                ' Industrial starts at 6 here, as in overpass.
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cobblestone_7" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cobblestone_8" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cobblestone_9" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cobblestone_10" Then
                ' Only two milspec keys in this set, 10 and 11.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "cobblestone_11" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "cobblestone_12" Then
                ' cobblestone_12 and cobblestone_13 are restricted.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "cobblestone_13" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "cobblestone_14" Then
                ' The single classified key of cobblestone.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "cobblestone_15" Then
                ' Among the map sets, cobblestone_15 is the one key that gives covert. The entry
                ' "cobblestone_15,400" gives the Tag "covert,400".
                wepgrade = "covert"
            End If

            ' Cache has thirteen keys and no consumer grade: 1 to 6 are industrial, 7 to 11
            ' milspec, and 12 and 13 restricted.
            If aryTextFile(0) = "cache_1" Then
                ' Cache starts at industrial, so "cache_1,0.10" gives "industrial,0.10", not a
                ' consumer Tag.
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cache_2" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cache_3" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cache_4" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cache_5" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cache_6" Then
                wepgrade = "industrial"
            End If
            If aryTextFile(0) = "cache_7" Then
                ' cache_7 to cache_11 are milspec.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "cache_8" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "cache_9" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "cache_10" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "cache_11" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "cache_12" Then
                ' cache_12 and cache_13 are restricted. "cache_14" matches no key.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "cache_13" Then
                wepgrade = "restricted"
            End If

            ' For shadow: 1 to 7 are milspec, 8 to 11 restricted, 12 to 14 classified, 15 and 16
            ' covert, and 17 knife.
            If aryTextFile(0) = "shadow_1" Then
                ' Shadow starts at milspec, with seven keys in that grade. The entry
                ' "shadow_1,0.30" gives the Tag "milspec,0.30".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "shadow_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "shadow_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "shadow_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "shadow_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "shadow_6" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "shadow_7" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "shadow_8" Then
                ' Restricted runs from shadow_8 to shadow_11.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "shadow_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "shadow_10" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "shadow_11" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "shadow_12" Then
                ' Classified runs from shadow_12 to shadow_14.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "shadow_13" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "shadow_14" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "shadow_15" Then
                ' shadow_15 and shadow_16 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "shadow_16" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "shadow_17" Then
                ' shadow_17 is the knife key of this set. The entry "shadow_17,85" gives the Tag
                ' "knife,85".
                wepgrade = "knife"
            End If

            ' These keys have no underscore. "wepcase2" here is the second key of this set.
            ' Because matching is exact, it never collides with the "wepcase2_" keys that follow.
            ' 1 to 3 are milspec, 4 to 6 restricted, 7 and 8 classified, 9 covert, and 10 knife.
            If aryTextFile(0) = "wepcase1" Then
                ' wepcase1 opens the set. The entry "wepcase1,0.50" gives the Tag "milspec,0.50".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase2" Then
                ' "wepcase2" with nothing after it lands here. "wepcase2_1" is tested in its own
                ' block below and fires a different line.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase4" Then
                ' Restricted runs from wepcase4 to wepcase6.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase5" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase6" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase7" Then
                ' wepcase7 and wepcase8 are classified.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "wepcase8" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "wepcase9" Then
                ' wepcase9 is the single covert key of this set.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "wepcase10" Then
                ' Because equality compares whole strings, "wepcase10" is a key of its own and is
                ' not caught by the "wepcase1" test. It gives knife.
                wepgrade = "knife"
            End If

            ' For wepcase2_: 1 to 5 are milspec, 6 to 9 restricted, 10 and 11 classified, 12
            ' covert, and 13 knife.
            If aryTextFile(0) = "wepcase2_1" Then
                ' First key of wepcase2_. The entry "wepcase2_1,0.45" gives the Tag
                ' "milspec,0.45".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase2_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase2_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase2_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase2_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase2_6" Then
                ' Restricted runs from wepcase2_6 to wepcase2_9.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase2_7" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase2_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase2_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase2_10" Then
                ' wepcase2_10 and wepcase2_11 are classified.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "wepcase2_11" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "wepcase2_12" Then
                ' The single covert key of wepcase2_.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "wepcase2_13" Then
                ' Knife key of wepcase2_. The grade is plain "knife" with no prefix.
                wepgrade = "knife"
            End If

            ' Same grade layout as wepcase2_: 1 to 5 are milspec, 6 to 9 restricted, 10 and 11
            ' classified, 12 covert, and 13 knife.
            If aryTextFile(0) = "wepcase3_1" Then
                ' First key of wepcase3_, milspec. "wepcase3_1" and "wepcase2_1" differ in one
                ' character, and each fires only its own line.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase3_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase3_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase3_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase3_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "wepcase3_6" Then
                ' wepcase3_6 opens restricted, at the same number as in wepcase2_.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase3_7" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase3_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase3_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "wepcase3_10" Then
                ' wepcase3_10 opens classified.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "wepcase3_11" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "wepcase3_12" Then
                ' The single covert key of wepcase3_.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "wepcase3_13" Then
                ' Knife key. The entry "wepcase3_13,120" gives the Tag "knife,120".
                wepgrade = "knife"
            End If

            ' For esports2013_: 1 to 3 are milspec, 4 to 6 restricted, 7 and 8 classified, 9
            ' covert, and 10 knife.
            If aryTextFile(0) = "esports2013_1" Then
                ' esports2013_1 to esports2013_3 are milspec. The entry "esports2013_2,0.70" gives
                ' the Tag "milspec,0.70".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2013_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2013_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2013_4" Then
                ' Restricted runs from esports2013_4 to esports2013_6.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esports2013_5" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esports2013_6" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esports2013_7" Then
                ' esports2013_7 and esports2013_8 are classified.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esports2013_8" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esports2013_9" Then
                ' The single covert key of esports2013_.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "esports2013_10" Then
                ' Knife key. The set has ten keys, like the wepcase set.
                wepgrade = "knife"
            End If

            ' These keys have no underscore before the number. 1 to 6 are milspec, 7 and 8
            ' restricted, 9 to 11 classified, 12 covert, and 13 knife.
            If aryTextFile(0) = "esportswinter1" Then
                ' Here "esportswinter1" matches and "esportswinter_1" matches nothing. The
                ' stattrak block further down uses the underscore form instead.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esportswinter2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esportswinter3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esportswinter4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esportswinter5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esportswinter6" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esportswinter7" Then
                ' Only two restricted keys in this set, 7 and 8.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esportswinter8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esportswinter9" Then
                ' Classified runs from esportswinter9 to esportswinter11.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esportswinter10" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esportswinter11" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esportswinter12" Then
                ' esportswinter12 is the covert key.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "esportswinter13" Then
                ' Knife key of esportswinter. The entry "esportswinter13,95" gives the Tag
                ' "knife,95".
                wepgrade = "knife"
            End If

            ' These keys keep a leading zero even on two-digit numbers, so the tenth key is
            ' "esports2014_010". A name written "esports2014_10" matches nothing. 01 to 06 are
            ' milspec, 07 to 011 restricted, 012 to 015 classified, 016 and 017 covert, and 018
            ' knife.
            If aryTextFile(0) = "esports2014_01" Then
                ' With the leading zero, "esports2014_01" matches here and "esports2014_1" matches
                ' nothing.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2014_02" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2014_03" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2014_04" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2014_05" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2014_06" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "esports2014_07" Then
                ' Restricted runs from esports2014_07 to esports2014_011.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esports2014_08" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esports2014_09" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esports2014_010" Then
                ' Three-digit form: "esports2014_010" fires here. The entry "esports2014_010,4.00"
                ' gives the Tag "restricted,4.00".
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esports2014_011" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "esports2014_012" Then
                ' Classified covers four keys, esports2014_012 to esports2014_015.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esports2014_013" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esports2014_014" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esports2014_015" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "esports2014_016" Then
                ' esports2014_016 and esports2014_017 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "esports2014_017" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "esports2014_018" Then
                ' Knife key, written "esports2014_018".
                wepgrade = "knife"
            End If

            ' Same leading-zero numbering as the set above: "huntsman_010" and up. 01 to 06 are
            ' milspec, 07 to 010 restricted, 011 to 013 classified, 014 and 015 covert, and 016
            ' knife.
            If aryTextFile(0) = "huntsman_01" Then
                ' As in esports2014, "huntsman_01" matches and "huntsman_1" does not.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "huntsman_02" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "huntsman_03" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "huntsman_04" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "huntsman_05" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "huntsman_06" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "huntsman_07" Then
                ' Restricted runs from huntsman_07 to huntsman_010.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "huntsman_08" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "huntsman_09" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "huntsman_010" Then
                ' Three-digit form "huntsman_010". "huntsman_10" matches nothing.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "huntsman_011" Then
                ' Classified runs from huntsman_011 to huntsman_013.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "huntsman_012" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "huntsman_013" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "huntsman_014" Then
                ' huntsman_014 and huntsman_015 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "huntsman_015" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "huntsman_016" Then
                ' Knife key "huntsman_016". The plain "hunt" knife keys further down are a
                ' separate set, because "hunt1" does not equal any huntsman key.
                wepgrade = "knife"
            End If

            ' Same leading-zero numbering: "phoenix_010" and up. 01 to 04 are milspec, 05 to 08
            ' restricted, 09 to 011 classified, 012 and 013 covert, and 014 knife.
            If aryTextFile(0) = "phoenix_01" Then
                ' "phoenix_01" matches here and "phoenix_1" does not.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "phoenix_02" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "phoenix_03" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "phoenix_04" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "phoenix_05" Then
                ' Restricted runs from phoenix_05 to phoenix_08.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "phoenix_06" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "phoenix_07" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "phoenix_08" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "phoenix_09" Then
                ' phoenix_09 is the first classified key and still has two digits.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "phoenix_010" Then
                ' From here the phoenix keys have three digits, so "phoenix_10" matches nothing.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "phoenix_011" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "phoenix_012" Then
                ' phoenix_012 and phoenix_013 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "phoenix_013" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "phoenix_014" Then
                ' Knife key "phoenix_014". The entry "phoenix_014,110" gives the Tag "knife,110".
                wepgrade = "knife"
            End If


            ' For winteroffensive: 1 to 4 are milspec, 5 to 8 restricted, 9 to 11 classified, 12
            ' and 13 covert, and 14 knife.
            If aryTextFile(0) = "winteroffensive_1" Then
                ' Full name with an underscore. The stattrak block uses the shorter
                ' "stattrakwinoff_" form, so "stattrakwinteroffensive_1" matches nothing.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "winteroffensive_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "winteroffensive_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "winteroffensive_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "winteroffensive_5" Then
                ' Restricted runs from winteroffensive_5 to winteroffensive_8.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "winteroffensive_6" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "winteroffensive_7" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "winteroffensive_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "winteroffensive_9" Then
                ' Classified runs from winteroffensive_9 to winteroffensive_11.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "winteroffensive_10" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "winteroffensive_11" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "winteroffensive_12" Then
                ' winteroffensive_12 and winteroffensive_13 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "winteroffensive_13" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "winteroffensive_14" Then
                ' Knife key of winteroffensive.
                wepgrade = "knife"
            End If

            ' For breakout: 1 to 5 are milspec, 6 to 9 restricted, 10 to 12 classified, 13 and 14
            ' covert, and 15 knife.
            If aryTextFile(0) = "breakout_1" Then
                ' First breakout key. The entry "breakout_1,0.25" gives the Tag "milspec,0.25".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "breakout_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "breakout_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "breakout_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "breakout_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "breakout_6" Then
                ' Restricted runs from breakout_6 to breakout_9.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "breakout_7" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "breakout_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "breakout_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "breakout_10" Then
                ' Classified runs from breakout_10 to breakout_12.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "breakout_11" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "breakout_12" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "breakout_13" Then
                ' breakout_13 and breakout_14 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "breakout_14" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "breakout_15" Then
                ' Knife key of breakout.
                wepgrade = "knife"
            End If

            ' For bravo: 1 to 6 are milspec, 7 to 10 restricted, 11 to 13 classified, 14 and 15
            ' covert, and 16 knife.
            If aryTextFile(0) = "bravo_1" Then
                ' Bravo has six milspec keys, one more than breakout, so each later boundary sits
                ' one number higher.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "bravo_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "bravo_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "bravo_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "bravo_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "bravo_6" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "bravo_7" Then
                ' Restricted runs from bravo_7 to bravo_10.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "bravo_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "bravo_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "bravo_10" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "bravo_11" Then
                ' Classified runs from bravo_11 to bravo_13.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "bravo_12" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "bravo_13" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "bravo_14" Then
                ' bravo_14 and bravo_15 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "bravo_15" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "bravo_16" Then
                ' Knife key bravo_16. The entry "bravo_16,150" gives the Tag "knife,150".
                wepgrade = "knife"
            End If

            ' For van: 1 to 5 are milspec, 6 to 9 restricted, 10 to 12 classified, 13 and 14
            ' covert, and 15 knife.
            If aryTextFile(0) = "van_1" Then
                ' Van uses the same fifteen-key ranges as breakout.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "van_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "van_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "van_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "van_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "van_6" Then
                ' Restricted runs from van_6 to van_9.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "van_7" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "van_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "van_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "van_10" Then
                ' Classified runs from van_10 to van_12.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "van_11" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "van_12" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "van_13" Then
                ' van_13 and van_14 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "van_14" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "van_15" Then
                ' Knife key of van.
                wepgrade = "knife"
            End If

            ' For chroma2_: 1 to 6 are milspec, 7 to 10 restricted, 11 to 13 classified, 14 and 15
            ' covert, and 16 knife.
            If aryTextFile(0) = "chroma2_1" Then
                ' "chroma2_1" is a different key from "chroma_1" further down. Each is tested on
                ' its own.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma2_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma2_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma2_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma2_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma2_6" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma2_7" Then
                ' Restricted runs from chroma2_7 to chroma2_10, the same ranges as bravo.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "chroma2_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "chroma2_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "chroma2_10" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "chroma2_11" Then
                ' Classified runs from chroma2_11 to chroma2_13.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "chroma2_12" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "chroma2_13" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "chroma2_14" Then
                ' chroma2_14 and chroma2_15 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "chroma2_15" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "chroma2_16" Then
                ' Knife key chroma2_16.
                wepgrade = "knife"
            End If


            ' For falchion: 1 to 6 are milspec, 7 to 11 restricted, 12 to 14 classified, 15 and 16
            ' covert, and 17 knife.
            If aryTextFile(0) = "falchion_1" Then
                ' "falchion_1" is not "falknife_1". The knife keys further down use the second
                ' spelling.
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "falchion_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "falchion_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "falchion_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "falchion_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "falchion_6" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "falchion_7" Then
                ' Five restricted keys, falchion_7 to falchion_11, one more than bravo.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "falchion_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "falchion_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "falchion_10" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "falchion_11" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "falchion_12" Then
                ' Classified runs from falchion_12 to falchion_14.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "falchion_13" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "falchion_14" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "falchion_15" Then
                ' falchion_15 and falchion_16 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "falchion_16" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "falchion_17" Then
                ' Knife key falchion_17. The entry "falchion_17,90" gives the Tag "knife,90".
                wepgrade = "knife"
            End If

            ' "chroma_" and "chroma2_" are separate key sets. For chroma_: 1 to 5 are milspec, 6
            ' to 9 restricted, 10 to 12 classified, 13 and 14 covert, and 15 knife.
            If aryTextFile(0) = "chroma_1" Then
                ' First chroma_ key. The entry "chroma_1,0.35" gives the Tag "milspec,0.35".
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma_2" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma_3" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma_4" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma_5" Then
                wepgrade = "milspec"
            End If
            If aryTextFile(0) = "chroma_6" Then
                ' Restricted runs from chroma_6 to chroma_9.
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "chroma_7" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "chroma_8" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "chroma_9" Then
                wepgrade = "restricted"
            End If
            If aryTextFile(0) = "chroma_10" Then
                ' Classified runs from chroma_10 to chroma_12.
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "chroma_11" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "chroma_12" Then
                wepgrade = "classified"
            End If
            If aryTextFile(0) = "chroma_13" Then
                ' chroma_13 and chroma_14 are covert.
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "chroma_14" Then
                wepgrade = "covert"
            End If
            If aryTextFile(0) = "chroma_15" Then
                ' Knife key chroma_15. This is the last set in the lookup with mixed grades before
                ' the knife-only keys.
                wepgrade = "knife"
            End If

            ' From here to the end of the plain keys, every key maps to knife. The bay keys use no
            ' underscore. They are split into 1 to 13 here and 14 to 19 after the falknife block.
            ' Order does not matter, since each key is tested on its own.
            If aryTextFile(0) = "bay1" Then
                ' First bay key. The entry "bay1,200" gives the Tag "knife,200".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay10" Then
                ' "bay10" is its own key. It is not caught by the "bay1" test, because the
                ' comparison is on whole strings.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay13" Then
                ' Last key of the first bay part. bay14 picks up after the falknife keys.
                wepgrade = "knife"
            End If

            ' Unlike bay, the falknife keys use an underscore: falknife_1 to falknife_13.
            If aryTextFile(0) = "falknife_1" Then
                ' The entry "falknife_1,180" gives the Tag "knife,180". "falknife1" without the
                ' underscore matches nothing.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_10" Then
                ' falknife_10 fires only on its exact string, not on "falknife_1".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "falknife_13" Then
                ' Last falknife key. "falknife_14" matches nothing.
                wepgrade = "knife"
            End If

            ' Second part of the bay keys, bay14 to bay19, still with no underscore.
            If aryTextFile(0) = "bay14" Then
                ' bay14 continues the bay numbering. Where it sits among the tests has no effect
                ' on the result.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "bay19" Then
                ' Highest bay key. "bay20" matches nothing.
                wepgrade = "knife"
            End If

            ' The butt keys stop at 13. The flip, gut, karam and m9bay sets below run to 19.
            If aryTextFile(0) = "butt1" Then
                ' First butt key, no underscore. The entry "butt1,160" gives the Tag "knife,160".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "butt13" Then
                ' Last butt key. "butt14" matches nothing.
                wepgrade = "knife"
            End If

            ' flip1 to flip19, no underscore.
            If aryTextFile(0) = "flip1" Then
                ' First flip key. The entry "flip1,140" gives the Tag "knife,140".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip10" Then
                ' "flip10" is tested on its own and never fires on "flip1".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip13" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip14" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "flip19" Then
                ' Highest flip key, flip19.
                wepgrade = "knife"
            End If

            ' gut1 to gut19, no underscore.
            If aryTextFile(0) = "gut1" Then
                ' First gut key, no underscore. The entry "gut1,90" gives the Tag "knife,90".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut13" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut14" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "gut19" Then
                ' Highest gut key, gut19.
                wepgrade = "knife"
            End If

            ' hunt1 to hunt13. These are separate from the huntsman_ keys because matching is
            ' exact.
            If aryTextFile(0) = "hunt1" Then
                ' First hunt key. The entry "hunt1,170" gives the Tag "knife,170".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "hunt13" Then
                ' Last hunt key. "hunt14" matches nothing.
                wepgrade = "knife"
            End If

            ' karam1 to karam19, no underscore.
            If aryTextFile(0) = "karam1" Then
                ' First karam key, no underscore. The entry "karam1,250" gives the Tag
                ' "knife,250".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam13" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam14" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "karam19" Then
                ' Highest karam key, karam19.
                wepgrade = "knife"
            End If

            ' m9bay1 to m9bay19. "m9bay1" and "bay1" are distinct keys.
            If aryTextFile(0) = "m9bay1" Then
                ' First m9bay key. "m9bay1" and "bay1" give the same Tag grade, so only the tile
                ' Name tells them apart.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay10" Then
                ' "m9bay10" fires only on its exact string.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay13" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay14" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "m9bay19" Then
                ' Highest m9bay key and the last plain knife key.
                wepgrade = "knife"
            End If

            ' Stattrak keys. The map sets below write the prefix as "stattrak_" with an
            ' underscore. From the chroma2 set on, the prefix is "stattrak" with no underscore.
            ' Each grade is the plain grade with "stattrak" prepended, following the same number
            ' ranges as the plain set: train 1 to 6 consumer, 7 to 12 industrial, 13 and 14
            ' milspec, and 15 classified.
            If aryTextFile(0) = "stattrak_train_1" Then
                ' First stattrak key. The entry "stattrak_train_1,0.20" gives the Tag
                ' "stattrakconsumer,0.20". "stattraktrain_1" without the middle underscore matches
                ' nothing.
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_train_2" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_train_3" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_train_4" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_train_5" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_train_6" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_train_7" Then
                ' stattrak_train_7 opens stattrakindustrial, the same boundary as plain train.
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_train_8" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_train_9" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_train_10" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_train_11" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_train_12" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_train_13" Then
                ' stattrak_train_13 and stattrak_train_14 give stattrakmilspec.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_train_14" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_train_15" Then
                ' Highest stattrak train key. The entry "stattrak_train_15,12" gives the Tag
                ' "stattrakclassified,12".
                wepgrade = "stattrakclassified"
            End If

            ' Same ranges as plain overpass, with stattrak grades.
            If aryTextFile(0) = "stattrak_overpass_1" Then
                ' First stattrak overpass key. It fires only on "stattrak_overpass_1", never on
                ' "overpass_1", so a plain and a stattrak tile of the same number get different
                ' grades.
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_overpass_2" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_overpass_3" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_overpass_4" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_overpass_5" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_overpass_6" Then
                ' stattrak_overpass_6 opens stattrakindustrial.
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_overpass_7" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_overpass_8" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_overpass_9" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_overpass_10" Then
                ' stattrak_overpass_10 to stattrak_overpass_12 give stattrakmilspec.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_overpass_11" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_overpass_12" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_overpass_13" Then
                ' stattrak_overpass_13 and stattrak_overpass_14 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_overpass_14" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_overpass_15" Then
                ' The single stattrakclassified key of overpass.
                wepgrade = "stattrakclassified"
            End If

            ' Same ranges as plain mirage, with stattrak grades.
            If aryTextFile(0) = "stattrak_mirage_1" Then
                ' First stattrak mirage key. The entry "stattrak_mirage_1,0.15" gives the Tag
                ' "stattrakconsumer,0.15".
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_mirage_2" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_mirage_3" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_mirage_4" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_mirage_5" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_mirage_6" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_mirage_7" Then
                ' stattrak_mirage_7 to stattrak_mirage_11 give stattrakindustrial.
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_mirage_8" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_mirage_9" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_mirage_10" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_mirage_11" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_mirage_12" Then
                ' stattrak_mirage_12 to stattrak_mirage_14 give stattrakmilspec.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_mirage_13" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_mirage_14" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_mirage_15" Then
                ' Top stattrak mirage key, stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If

            ' Same ranges as plain inferno, six keys, with stattrak grades.
            If aryTextFile(0) = "stattrak_inferno_1" Then
                ' First stattrak inferno key. "stattrak_inferno_7" matches nothing.
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_inferno_2" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_inferno_3" Then
                ' stattrak_inferno_3 and stattrak_inferno_4 give stattrakindustrial.
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_inferno_4" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_inferno_5" Then
                ' stattrak_inferno_5 and stattrak_inferno_6 give stattrakmilspec.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_inferno_6" Then
                wepgrade = "stattrakmilspec"
            End If

            ' Same ranges as plain dust2, with stattrak grades.
            If aryTextFile(0) = "stattrak_dust2_1" Then
                ' First stattrak dust2 key. The entry "stattrak_dust2_1,0.18" gives the Tag
                ' "stattrakconsumer,0.18".
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_dust2_2" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_dust2_3" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_dust2_4" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_dust2_5" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_dust2_6" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_dust2_7" Then
                ' stattrak_dust2_7 opens stattrakindustrial.
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_dust2_8" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_dust2_9" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_dust2_10" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_dust2_11" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_dust2_12" Then
                ' stattrak_dust2_12 to stattrak_dust2_14 give stattrakmilspec.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_dust2_13" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_dust2_14" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_dust2_15" Then
                ' Top stattrak dust2 key, stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If

            ' Same ranges as plain cobblestone. Key 15 gives stattrakcovert.
            If aryTextFile(0) = "stattrak_cobblestone_1" Then
                ' First stattrak cobblestone key, stattrakconsumer.
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_2" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_3" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_4" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_5" Then
                wepgrade = "stattrakconsumer"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_6" Then
                ' stattrak_cobblestone_6 to stattrak_cobblestone_9 give stattrakindustrial.
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_7" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_8" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_9" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_10" Then
                ' Only two stattrakmilspec keys here, 10 and 11.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_11" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_12" Then
                ' stattrak_cobblestone_12 and stattrak_cobblestone_13 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_13" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_14" Then
                ' The single stattrakclassified key of this set.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrak_cobblestone_15" Then
                ' The entry "stattrak_cobblestone_15,900" gives the Tag "stattrakcovert,900".
                wepgrade = "stattrakcovert"
            End If

            ' Same ranges as plain cache, starting at stattrakindustrial.
            If aryTextFile(0) = "stattrak_cache_1" Then
                ' Stattrak cache has no consumer key. The entry "stattrak_cache_1,0.40" gives the
                ' Tag "stattrakindustrial,0.40".
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cache_2" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cache_3" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cache_4" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cache_5" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cache_6" Then
                wepgrade = "stattrakindustrial"
            End If
            If aryTextFile(0) = "stattrak_cache_7" Then
                ' stattrak_cache_7 to stattrak_cache_11 give stattrakmilspec.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_cache_8" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_cache_9" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_cache_10" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_cache_11" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_cache_12" Then
                ' stattrak_cache_12 and stattrak_cache_13 give stattrakrestricted.
                ' "stattrak_cache_14" matches nothing.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_cache_13" Then
                wepgrade = "stattrakrestricted"
            End If

            ' Same ranges as plain shadow. stattrak_shadow_17 is the only key in the whole lookup
            ' that gives stattrakknife.
            If aryTextFile(0) = "stattrak_shadow_1" Then
                ' First stattrak shadow key. The entry "stattrak_shadow_1,0.60" gives the Tag
                ' "stattrakmilspec,0.60".
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_shadow_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_shadow_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_shadow_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_shadow_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_shadow_6" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_shadow_7" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrak_shadow_8" Then
                ' stattrak_shadow_8 to stattrak_shadow_11 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_shadow_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_shadow_10" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_shadow_11" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrak_shadow_12" Then
                ' stattrak_shadow_12 to stattrak_shadow_14 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrak_shadow_13" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrak_shadow_14" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrak_shadow_15" Then
                ' stattrak_shadow_15 and stattrak_shadow_16 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrak_shadow_16" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrak_shadow_17" Then
                ' The entry "stattrak_shadow_17,130" gives the Tag "stattrakknife,130".
                wepgrade = "stattrakknife"
            End If

            ' Prefix written without an underscore from here on. Keys 1 to 15 follow plain chroma2
            ' with stattrak grades. Key 16 gives plain knife, so a test on the "stattrak" prefix
            ' of the Tag's grade does not pick it up.
            If aryTextFile(0) = "stattrakchroma2_1" Then
                ' No underscore after "stattrak" from here: "stattrakchroma2_1" matches, while
                ' "stattrak_chroma2_1" matches nothing.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma2_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma2_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma2_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma2_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma2_6" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma2_7" Then
                ' stattrakchroma2_7 to stattrakchroma2_10 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakchroma2_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakchroma2_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakchroma2_10" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakchroma2_11" Then
                ' stattrakchroma2_11 to stattrakchroma2_13 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakchroma2_12" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakchroma2_13" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakchroma2_14" Then
                ' stattrakchroma2_14 and stattrakchroma2_15 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakchroma2_15" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakchroma2_16" Then
                ' The grade matches plain chroma2_16 exactly, so both tiles carry "knife" in the
                ' Tag and differ only in Name.
                wepgrade = "knife"
            End If

            ' Keys 1 to 16 follow plain falchion with stattrak grades. Key 17 gives plain knife.
            If aryTextFile(0) = "stattrakfalchion_1" Then
                ' First stattrak falchion key. The entry "stattrakfalchion_1,0.55" gives the Tag
                ' "stattrakmilspec,0.55".
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakfalchion_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakfalchion_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakfalchion_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakfalchion_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakfalchion_6" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakfalchion_7" Then
                ' stattrakfalchion_7 to stattrakfalchion_11 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakfalchion_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakfalchion_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakfalchion_10" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakfalchion_11" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakfalchion_12" Then
                ' stattrakfalchion_12 to stattrakfalchion_14 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakfalchion_13" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakfalchion_14" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakfalchion_15" Then
                ' stattrakfalchion_15 and stattrakfalchion_16 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakfalchion_16" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakfalchion_17" Then
                ' Same "knife" grade as plain falchion_17. The Tag alone cannot separate them.
                wepgrade = "knife"
            End If


            ' Keys 1 to 9 follow plain wepcase with stattrak grades. Key 10 gives plain knife.
            If aryTextFile(0) = "stattrakwepcase1" Then
                ' The stattrak wepcase keys keep the no-underscore shape of the plain set:
                ' "stattrakwepcase1" matches and "stattrakwepcase_1" does not.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase2" Then
                ' "stattrakwepcase2" fires here only when nothing follows the 2.
                ' "stattrakwepcase2_1" fires in its own block below.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase4" Then
                ' stattrakwepcase4 to stattrakwepcase6 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase5" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase6" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase7" Then
                ' stattrakwepcase7 and stattrakwepcase8 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwepcase8" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwepcase9" Then
                ' The single stattrakcovert key of this set.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakwepcase10" Then
                ' "stattrakwepcase10" is a separate key from "stattrakwepcase1", and it gives
                ' plain knife.
                wepgrade = "knife"
            End If

            ' Keys 1 to 12 follow plain wepcase2_ with stattrak grades. Key 13 gives plain knife.
            If aryTextFile(0) = "stattrakwepcase2_1" Then
                ' First stattrak wepcase2_ key. The entry "stattrakwepcase2_1,0.80" gives the Tag
                ' "stattrakmilspec,0.80".
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase2_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase2_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase2_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase2_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase2_6" Then
                ' stattrakwepcase2_6 to stattrakwepcase2_9 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase2_7" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase2_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase2_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase2_10" Then
                ' stattrakwepcase2_10 and stattrakwepcase2_11 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwepcase2_11" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwepcase2_12" Then
                ' The single stattrakcovert key of this set.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakwepcase2_13" Then
                ' Plain knife, the same Tag grade as wepcase2_13.
                wepgrade = "knife"
            End If

            ' Keys 1 to 12 follow plain wepcase3_ with stattrak grades. Key 13 gives plain knife.
            If aryTextFile(0) = "stattrakwepcase3_1" Then
                ' First stattrak wepcase3_ key, stattrakmilspec.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase3_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase3_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase3_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase3_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwepcase3_6" Then
                ' stattrakwepcase3_6 to stattrakwepcase3_9 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase3_7" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase3_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase3_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwepcase3_10" Then
                ' stattrakwepcase3_10 and stattrakwepcase3_11 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwepcase3_11" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwepcase3_12" Then
                ' The single stattrakcovert key of this set.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakwepcase3_13" Then
                ' Plain knife, the same Tag grade as wepcase3_13.
                wepgrade = "knife"
            End If

            ' Keys 1 to 9 follow plain esports2013_ with stattrak grades. Key 10 gives plain
            ' knife.
            If aryTextFile(0) = "stattrakesports2013_1" Then
                ' First stattrak esports2013_ key. The entry "stattrakesports2013_1,1.10" gives
                ' the Tag "stattrakmilspec,1.10".
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2013_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2013_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2013_4" Then
                ' stattrakesports2013_4 to stattrakesports2013_6 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesports2013_5" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesports2013_6" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesports2013_7" Then
                ' stattrakesports2013_7 and stattrakesports2013_8 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesports2013_8" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesports2013_9" Then
                ' The single stattrakcovert key of this set.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakesports2013_10" Then
                ' Plain knife, the same Tag grade as esports2013_10.
                wepgrade = "knife"
            End If

            ' Keys 1 to 12 follow plain esportswinter with stattrak grades. Key 13 gives plain
            ' knife.
            If aryTextFile(0) = "stattrakesportswinter_1" Then
                ' These keys use an underscore before the number, unlike the plain
                ' "esportswinter1". "stattrakesportswinter1" matches nothing.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesportswinter_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesportswinter_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesportswinter_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesportswinter_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesportswinter_6" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesportswinter_7" Then
                ' Only two stattrakrestricted keys, 7 and 8.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesportswinter_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesportswinter_9" Then
                ' stattrakesportswinter_9 to stattrakesportswinter_11 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesportswinter_10" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesportswinter_11" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesportswinter_12" Then
                ' The single stattrakcovert key of this set.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakesportswinter_13" Then
                ' Plain knife, the same Tag grade as esportswinter13.
                wepgrade = "knife"
            End If

            ' Same leading-zero numbering as the plain set. 01 to 017 follow it with stattrak
            ' grades, and 018 gives plain knife.
            If aryTextFile(0) = "stattrakesports2014_1" Then
                ' The key is "stattrakesports2014_1", with no leading zero, unlike the plain
                ' "esports2014_01". An entry named "stattrakesports2014_01" matches nothing.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2014_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2014_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2014_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2014_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2014_6" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakesports2014_7" Then
                ' stattrakesports2014_7 to stattrakesports2014_11 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesports2014_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesports2014_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesports2014_10" Then
                ' Two digits and no leading zero: "stattrakesports2014_10" matches, and
                ' "stattrakesports2014_010" matches nothing.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesports2014_11" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakesports2014_12" Then
                ' stattrakesports2014_12 to stattrakesports2014_15 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesports2014_13" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesports2014_14" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesports2014_15" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakesports2014_16" Then
                ' stattrakesports2014_16 and stattrakesports2014_17 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakesports2014_17" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakesports2014_18" Then
                ' Written "stattrakesports2014_18". It gives plain knife.
                wepgrade = "knife"
            End If

            ' Same leading-zero numbering as the plain set. 01 to 015 follow it with stattrak
            ' grades, and 016 gives plain knife.
            If aryTextFile(0) = "stattrakhuntsman_1" Then
                ' The key is "stattrakhuntsman_1", with no leading zero, while the plain set uses
                ' "huntsman_01". "stattrakhuntsman_01" matches nothing.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakhuntsman_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakhuntsman_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakhuntsman_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakhuntsman_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakhuntsman_6" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakhuntsman_7" Then
                ' stattrakhuntsman_7 to stattrakhuntsman_10 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakhuntsman_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakhuntsman_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakhuntsman_10" Then
                ' Written "stattrakhuntsman_10", not with three digits as in the plain set.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakhuntsman_11" Then
                ' stattrakhuntsman_11 to stattrakhuntsman_13 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakhuntsman_12" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakhuntsman_13" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakhuntsman_14" Then
                ' stattrakhuntsman_14 and stattrakhuntsman_15 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakhuntsman_15" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakhuntsman_16" Then
                ' Written "stattrakhuntsman_16". It gives plain knife.
                wepgrade = "knife"
            End If

            ' Same leading-zero numbering as the plain set. 01 to 013 follow it with stattrak
            ' grades, and 014 gives plain knife.
            If aryTextFile(0) = "stattrakphoenix_1" Then
                ' The key is "stattrakphoenix_1", with no leading zero. "stattrakphoenix_01"
                ' matches nothing.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakphoenix_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakphoenix_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakphoenix_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakphoenix_5" Then
                ' stattrakphoenix_5 to stattrakphoenix_8 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakphoenix_6" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakphoenix_7" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakphoenix_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakphoenix_9" Then
                ' stattrakphoenix_9 opens stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakphoenix_10" Then
                ' Written "stattrakphoenix_10", where the plain set has "phoenix_010".
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakphoenix_11" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakphoenix_12" Then
                ' stattrakphoenix_12 and stattrakphoenix_13 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakphoenix_13" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakphoenix_14" Then
                ' Written "stattrakphoenix_14". It gives plain knife.
                wepgrade = "knife"
            End If

            ' Keys 1 to 13 follow plain winteroffensive with stattrak grades. Key 14 gives plain
            ' knife.
            If aryTextFile(0) = "stattrakwinoff_1" Then
                ' The short "winoff" form is used here. The entry "stattrakwinoff_1,0.65" gives
                ' the Tag "stattrakmilspec,0.65".
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwinoff_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwinoff_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwinoff_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakwinoff_5" Then
                ' stattrakwinoff_5 to stattrakwinoff_8 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwinoff_6" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwinoff_7" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwinoff_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakwinoff_9" Then
                ' stattrakwinoff_9 to stattrakwinoff_11 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwinoff_10" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwinoff_11" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakwinoff_12" Then
                ' stattrakwinoff_12 and stattrakwinoff_13 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakwinoff_13" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakwinoff_14" Then
                ' Plain knife, the same Tag grade as winteroffensive_14.
                wepgrade = "knife"
            End If

            ' Keys 1 to 14 follow plain breakout with stattrak grades. Key 15 gives plain knife.
            If aryTextFile(0) = "stattrakbreakout_1" Then
                ' First stattrak breakout key. The entry "stattrakbreakout_1,0.50" gives the Tag
                ' "stattrakmilspec,0.50".
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbreakout_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbreakout_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbreakout_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbreakout_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbreakout_6" Then
                ' stattrakbreakout_6 to stattrakbreakout_9 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakbreakout_7" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakbreakout_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakbreakout_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakbreakout_10" Then
                ' stattrakbreakout_10 to stattrakbreakout_12 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakbreakout_11" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakbreakout_12" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakbreakout_13" Then
                ' stattrakbreakout_13 and stattrakbreakout_14 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakbreakout_14" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakbreakout_15" Then
                ' Plain knife, the same Tag grade as breakout_15.
                wepgrade = "knife"
            End If

            ' Keys 1 to 15 follow plain bravo with stattrak grades. Key 16 gives plain knife.
            If aryTextFile(0) = "stattrakbravo_1" Then
                ' First stattrak bravo key, with six stattrakmilspec keys as in plain bravo.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbravo_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbravo_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbravo_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbravo_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbravo_6" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakbravo_7" Then
                ' stattrakbravo_7 to stattrakbravo_10 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakbravo_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakbravo_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakbravo_10" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakbravo_11" Then
                ' stattrakbravo_11 to stattrakbravo_13 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakbravo_12" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakbravo_13" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakbravo_14" Then
                ' stattrakbravo_14 and stattrakbravo_15 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakbravo_15" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakbravo_16" Then
                ' Plain knife, the same Tag grade as bravo_16.
                wepgrade = "knife"
            End If

            ' Keys 1 to 14 follow plain van with stattrak grades. Key 15 gives plain knife.
            If aryTextFile(0) = "stattrakvan_1" Then
                ' First stattrak van key. The entry "stattrakvan_1,0.45" gives the Tag
                ' "stattrakmilspec,0.45".
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakvan_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakvan_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakvan_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakvan_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakvan_6" Then
                ' stattrakvan_6 to stattrakvan_9 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakvan_7" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakvan_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakvan_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakvan_10" Then
                ' stattrakvan_10 to stattrakvan_12 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakvan_11" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakvan_12" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakvan_13" Then
                ' stattrakvan_13 and stattrakvan_14 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakvan_14" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakvan_15" Then
                ' Plain knife, the same Tag grade as van_15.
                wepgrade = "knife"
            End If

            ' Keys 1 to 14 follow plain chroma_ with stattrak grades. Key 15 gives plain knife.
            If aryTextFile(0) = "stattrakchroma_1" Then
                ' "stattrakchroma_1" and "stattrakchroma2_1" are separate keys. This one starts
                ' the chroma_ ranges.
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma_2" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma_3" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma_4" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma_5" Then
                wepgrade = "stattrakmilspec"
            End If
            If aryTextFile(0) = "stattrakchroma_6" Then
                ' stattrakchroma_6 to stattrakchroma_9 give stattrakrestricted.
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakchroma_7" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakchroma_8" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakchroma_9" Then
                wepgrade = "stattrakrestricted"
            End If
            If aryTextFile(0) = "stattrakchroma_10" Then
                ' stattrakchroma_10 to stattrakchroma_12 give stattrakclassified.
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakchroma_11" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakchroma_12" Then
                wepgrade = "stattrakclassified"
            End If
            If aryTextFile(0) = "stattrakchroma_13" Then
                ' stattrakchroma_13 and stattrakchroma_14 give stattrakcovert.
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakchroma_14" Then
                wepgrade = "stattrakcovert"
            End If
            If aryTextFile(0) = "stattrakchroma_15" Then
                ' Plain knife, the same Tag grade as chroma_15.
                wepgrade = "knife"
            End If

            ' Every stattrak knife key from here to the end gives plain knife, not stattrakknife.
            If aryTextFile(0) = "stattrakfalknife_1" Then
                ' The entry "stattrakfalknife_1,300" gives the Tag "knife,300", the same grade
                ' text as "falknife_1". Only the tile Name keeps the stattrak prefix.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_10" Then
                ' "stattrakfalknife_10" fires only on its exact string.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakfalknife_13" Then
                ' Last stattrak falknife key. "stattrakfalknife_14" matches nothing.
                wepgrade = "knife"
            End If

            ' Stattrak bay keys 1 to 13 use an underscore, while 14 to 19 below do not.
            ' "stattrakbay_14" matches nothing.
            If aryTextFile(0) = "stattrakbay_1" Then
                ' With the underscore, "stattrakbay_1" matches here. "stattrakbay1" matches
                ' nothing, even though the plain key is "bay1".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay_13" Then
                ' Last underscore bay key. The numbering goes on without the underscore below.
                wepgrade = "knife"
            End If

            ' Second part of the stattrak bay keys, with no underscore.
            If aryTextFile(0) = "stattrakbay14" Then
                ' "stattrakbay14" matches here, and "stattrakbay_14" matches nothing.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbay19" Then
                ' Highest stattrak bay key. "stattrakbay20" matches nothing.
                wepgrade = "knife"
            End If

            ' The stattrak butt keys stop at 13, the same as the plain butt keys.
            If aryTextFile(0) = "stattrakbutt_1" Then
                ' Underscore form, "stattrakbutt_1". "stattrakbutt1" matches nothing, though the
                ' plain key is "butt1".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakbutt_13" Then
                ' Last stattrak butt key. Neither "stattrakbutt_14" nor "stattrakbutt14" matches.
                wepgrade = "knife"
            End If

            ' Stattrak flip keys 1 to 13 use an underscore. 14 to 19 follow without one.
            If aryTextFile(0) = "stattrakflip_1" Then
                ' Underscore form, "stattrakflip_1". The entry "stattrakflip_1,260" gives the Tag
                ' "knife,260".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip_13" Then
                ' Last underscore flip key.
                wepgrade = "knife"
            End If

            ' Second part of the stattrak flip keys, with no underscore.
            If aryTextFile(0) = "stattrakflip14" Then
                ' "stattrakflip14" matches, and "stattrakflip_14" matches nothing.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakflip19" Then
                ' Highest stattrak flip key.
                wepgrade = "knife"
            End If

            ' Stattrak gut keys 1 to 13 use an underscore. 14 to 19 follow without one.
            If aryTextFile(0) = "stattrakgut_1" Then
                ' Underscore form, "stattrakgut_1". "stattrakgut1" matches nothing.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut_13" Then
                ' Last underscore gut key.
                wepgrade = "knife"
            End If

            ' Second part of the stattrak gut keys, with no underscore.
            If aryTextFile(0) = "stattrakgut14" Then
                ' "stattrakgut14" matches, and "stattrakgut_14" matches nothing.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakgut19" Then
                ' Highest stattrak gut key.
                wepgrade = "knife"
            End If

            ' The stattrak hunt keys stop at 13.
            If aryTextFile(0) = "stattrakhunt_1" Then
                ' Underscore form, "stattrakhunt_1", while the plain key is "hunt1". The entry
                ' "stattrakhunt_1,240" gives the Tag "knife,240".
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakhunt_13" Then
                ' Last stattrak hunt key. No key has the no-underscore form for 14 and up.
                wepgrade = "knife"
            End If

            ' Stattrak karam keys 1 to 13 use an underscore. 14 to 19 follow without one.
            If aryTextFile(0) = "stattrakkaram_1" Then
                ' Underscore form, "stattrakkaram_1". "stattrakkaram1" matches nothing.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram_13" Then
                ' Last underscore karam key.
                wepgrade = "knife"
            End If

            ' Second part of the stattrak karam keys, with no underscore.
            If aryTextFile(0) = "stattrakkaram14" Then
                ' "stattrakkaram14" matches, and "stattrakkaram_14" matches nothing.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakkaram19" Then
                ' Highest stattrak karam key.
                wepgrade = "knife"
            End If

            ' Stattrak m9bay keys 1 to 13 use an underscore. 14 to 19 follow without one.
            If aryTextFile(0) = "stattrakm9bay_1" Then
                ' Underscore form, "stattrakm9bay_1". It is also distinct from "stattrakbay_1",
                ' because the comparison is on whole strings.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_2" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_3" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_4" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_5" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_6" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_7" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_8" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_9" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_10" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_11" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_12" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay_13" Then
                ' Last underscore m9bay key.
                wepgrade = "knife"
            End If

            ' Second part of the stattrak m9bay keys, with no underscore.
            If aryTextFile(0) = "stattrakm9bay14" Then
                ' "stattrakm9bay14" matches, and "stattrakm9bay_14" matches nothing.
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay15" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay16" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay17" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay18" Then
                wepgrade = "knife"
            End If
            If aryTextFile(0) = "stattrakm9bay19" Then
                ' Final key of the lookup. Whatever wepgrade holds after this test goes into the
                ' Tag together with the price field.
                wepgrade = "knife"
            End If

            ' The Tag holds "grade,price" as one string, with the grade first. For example, the
            ' entry "mirage_12,3.50" gives the Tag "milspec,3.50". If wepgrade is Nothing, &
            ' treats it as an empty string, and the Tag starts with the comma.
            pic.Tag = wepgrade & "," & aryTextFile(1)
            ' Counted only here, after a tile has really been placed. Skipped selections therefore
            ' use no grid slot, and the wrap test at the top sees only placed tiles.
            inventorynewline += 1

            ' Every tile shares one click handler. The clicked tile arrives as sender, and its Tag
            ' and Name identify the item.
            AddHandler pic.Click, AddressOf pic_Click

            ' Added last, once size, position and Tag are all set, so the tile appears in its
            ' final state and slot.
            Panel1.Controls.Add(pic)
        End If

        ' Cleared on every call, including when no tile was added. Code that reads aryTextFile
        ' outside this handler will find Nothing after any selection.
        aryTextFile = Nothing
    End Sub

End Class
