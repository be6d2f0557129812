' Builds a trade selection from clicked item pictures. Each click on a picture in Panel1 reads the
' item's tier from the first comma-separated field of its Tag and compares it with the tier chosen
' by five tier checkboxes and CheckBox4. If they agree, a copy of the item moves into a grid in
' Panel2. The first accepted click on an empty selection ticks those checkboxes, so every later
' item must match both its tier and its CheckBox4 state. Form-level fields carry the grid position
' and the count a between clicks, and Timer1 watches a to enable Button19 once ten items are in.
Partial Public NotInheritable Class tradecontract
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no Handles clause, so it runs only for pictures wired to it with AddHandler. Every
    ''' branch below follows the same steps and differs only in the tier it expects, the checkbox it
    ''' targets and whether CheckBox4 must be set.
    ''' </summary>
    Private Sub pic_Click(sender As Object, e As EventArgs)
        ' The click sound plays in the background, so it does not hold up the rest of the handler.
        If My.Settings.mute = False Then
            My.Computer.Audio.Play(My.Resources.buttonclick, AudioPlayMode.Background)
        End If
        ' sender is converted to PictureBox without a check, so this handler must be wired only to
        ' PictureBox controls.
        Dim pic As PictureBox = sender
        ' Wraps the grid after five copies per row. After a wrap, x runs 5, 140, 275, 410, 545
        ' across a row, and the next click moves y down 135 and x back to 5. This runs before the
        ' tier test, but inventorynewline1 only reaches 5 through accepted items.
        If inventorynewline1 >= 5 Then
            startlocation1y += 135
            inventorynewline1 = 0
            startlocation1x = 5
        End If
        ' thepicname is updated before any tier test, so it changes even when the click is then
        ' rejected.
        thepicname = pic.Name
        Dim Newgun As PictureBox
        Dim x As String
        ' The Tag is read as "tier,second field". The tier picks the branch, and the second field
        ' rebuilds the list box entry. A Tag without a comma passes the branch test but fails with
        ' an index error once aryTextFile(1) is read.
        aryTextFile = pic.Tag.ToString.Split(CChar(","))
        ' Each plain tier targets the checkbox one step above it with CheckBox4 cleared. Each
        ' "stattrak" tier targets the same checkbox with CheckBox4 set. For example, consumer and
        ' stattrakconsumer both target industrial, while milspec and stattrakmilspec both target
        ' restricted. A tier matching no branch gets only the sound and the row wrap.
        If aryTextFile(0) = "stattrakmilspec" Then
            ' With no tier checkbox ticked, this is the first item, so the selection is locked to
            ' restricted with CheckBox4 set. After that, the test below rejects items of any other
            ' tier or StatTrak state.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                CheckBox4.Checked = True
                restricted.Checked = True
            End If

            ' Both conditions must hold. A mismatched item is silently left in Panel1 and no
            ' counter moves.
            If restricted.Checked = True And CheckBox4.Checked = True Then
                Newgun = New PictureBox
                ' Resetting the scroll first makes the absolute grid coordinates land at the same
                ' spot in Panel2 however far it was scrolled, since a child's Location is measured
                ' from the visible corner.
                Panel2.AutoScrollPosition = New Point(0, 0)
                ' The image is looked up in the project resources by the picture's control name,
                ' so each item name must match a resource. A name with no resource leaves the copy
                ' without an image.
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                ' The copy takes the current grid slot, and x then advances 135 pixels: the
                ' 120-pixel image plus a 15-pixel gap.
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                ' Clicks on the copy go to pic1_Click, which only converts its sender, so a placed
                ' copy does not react to clicks.
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                ' a counts accepted items and is raised before the limit test. From the eleventh
                ' accepted click on, x and inventorynewline1 still move, but no copy is added and
                ' the original stays in Panel1.
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        ' Only here does the copy get a parent. Until then it is never shown, even
                        ' though Visible was set.
                        Panel2.Controls.Add(Newgun)
                        ' StatTrak branches call listofstattrakguns and plain ones call
                        ' listofguns. Every accepted item then runs truestatements, before the
                        ' original is removed.
                        Call listofstattrakguns()
                        Call truestatements()
                        ' The original leaves Panel1, so the same picture cannot be clicked into
                        ' the selection twice.
                        Panel1.Controls.Remove(pic)
                        ' deletegun is True only around the list box removal and is reset right
                        ' after it.
                        deletegun = True
                        ' The entry text is the name plus the Tag's second field. For example, a
                        ' picture named "abc" with Tag "milspec,12" removes the item "abc,12". If
                        ' no item matches exactly, the list box is left unchanged.
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "consumer" Then
            ' The first consumer item locks the selection to industrial with CheckBox4 cleared.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                CheckBox4.Checked = False
                industrial.Checked = True
            End If

            If industrial.Checked = True And CheckBox4.Checked = False Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "industrial" Then
            ' The first industrial item locks the selection to milspec with CheckBox4 cleared.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                CheckBox4.Checked = False
                milspec.Checked = True
            End If

            If milspec.Checked = True And CheckBox4.Checked = False Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "stattrakconsumer" Then
            ' The first stattrakconsumer item locks the selection to industrial with CheckBox4
            ' set. That is the same target as consumer but the opposite CheckBox4 state, so the
            ' two kinds cannot be mixed.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                CheckBox4.Checked = True
                industrial.Checked = True
            End If

            If industrial.Checked = True And CheckBox4.Checked = True Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofstattrakguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "stattrakindustrial" Then
            ' The first stattrakindustrial item locks the selection to milspec with CheckBox4 set,
            ' so plain industrial items are then rejected.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                CheckBox4.Checked = True
                milspec.Checked = True
            End If

            If milspec.Checked = True And CheckBox4.Checked = True Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofstattrakguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "milspec" Then
            ' The first milspec item locks the selection to restricted with CheckBox4 cleared.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                restricted.Checked = True
                CheckBox4.Checked = False
            End If

            If restricted.Checked = True And CheckBox4.Checked = False Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "restricted" Then
            ' The first restricted item locks the selection to classified with CheckBox4 cleared.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                CheckBox4.Checked = False
                classified.Checked = True
            End If

            If classified.Checked = True And CheckBox4.Checked = False Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "stattrakrestricted" Then
            ' The first stattrakrestricted item locks the selection to classified with CheckBox4
            ' set.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                CheckBox4.Checked = True
                classified.Checked = True
            End If

            If classified.Checked = True And CheckBox4.Checked = True Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofstattrakguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "stattrakclassified" Then
            ' The first stattrakclassified item locks the selection to covert with CheckBox4 set.
            ' Covert is the highest target any branch uses.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                CheckBox4.Checked = True
                covert.Checked = True
            End If

            If covert.Checked = True And CheckBox4.Checked = True Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofstattrakguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        ElseIf aryTextFile(0) = "classified" Then
            ' The first classified item locks the selection to covert with CheckBox4 cleared. No
            ' branch tests for covert as an item's own tier, so such items fall through every
            ' test.
            If industrial.Checked = False And milspec.Checked = False And restricted.Checked = False And classified.Checked = False And covert.Checked = False Then
                covert.Checked = True
                CheckBox4.Checked = False
            End If

            If covert.Checked = True And CheckBox4.Checked = False Then
                Newgun = New PictureBox
                Panel2.AutoScrollPosition = New Point(0, 0)
                Newgun.Image = My.Resources.ResourceManager.GetObject(pic.Name)
                Newgun.SizeMode = PictureBoxSizeMode.StretchImage
                Newgun.Location = New Point(startlocation1x, startlocation1y)
                startlocation1x += 135
                Newgun.Size = New Size(120, 120)
                Newgun.BackColor = Color.White
                Newgun.Visible = True
                Newgun.BringToFront()
                Newgun.Cursor = Cursors.Hand
                Newgun.Name = pic.Name
                AddHandler Newgun.Click, AddressOf pic1_Click
                inventorynewline1 += 1
                a += 1
                If a < 11 Then
                    If a < 11 Then
                        Panel2.Controls.Add(Newgun)
                        Call listofguns()
                        Call truestatements()
                        Panel1.Controls.Remove(pic)
                        deletegun = True
                        x = pic.Name + "," + aryTextFile(1)
                        tradeListBox1.Items.Remove(x)
                        deletegun = False
                    End If
                End If
            End If
        End If
        ' Clears the local and the flag on every path, including rejected clicks where neither was
        ' touched.
        x = Nothing
        deletegun = False
    End Sub


    ''' <summary>
    ''' Receives clicks on copies in Panel2. It only converts sender to PictureBox and changes no
    ''' state.
    ''' </summary>
    Private Sub pic1_Click(sender As Object, e As EventArgs)
        Dim pic As PictureBox = sender
    End Sub

    ''' <summary>
    ''' Clicking Label2 closes the form, whatever the state of the selection.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Polls a on each tick rather than being called from the click handler. Button19 therefore
    ''' becomes enabled on the first tick after the tenth accepted item, not at the click itself.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' a reaches 10 exactly when ten copies have been added, since copies are added for a from
        ' 1 through 10. Values above 10 still pass this test.
        If a >= 10 Then
            If My.Settings.mute = False Then
                My.Computer.Audio.Play(My.Resources.item_drop, AudioPlayMode.Background)
            End If
            ' Button19 is enabled only here, once the selection holds ten items.
            Button19.Enabled = True
            ' Turning the timer off means the sound and the enabling happen once each time Timer1
            ' is started.
            Timer1.Enabled = False
        End If
    End Sub
End Class
