' Shows a trade-up contract sheet that the user signs before it grants the reward. On load it
' shows the player name and a random id, and splits the saved reward setting into aryTextFile.
' Pressing on PictureBox2 draws a signature and enables Button19. Button19 rewrites the saved
' inventory and starts Timer1, and a later tick reveals the reward image and awards XP through
' lootsound. Closing clears the contract flag and reward, then has Form1 reload the inventory.
Imports System.Windows.Forms.Application

Public NotInheritable Class tradesheet
    ''' <summary>
    ''' drag, mousex and mousey let the borderless window be dragged: MouseDown stores the cursor's
    ''' offset from the window's top-left, and MouseMove keeps that offset while drag is set.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Int32
    Dim mousey As Int32
    ''' <summary>
    ''' Set while the button is held on PictureBox2, so only then does MouseMove paint signature
    ''' dots.
    ''' </summary>
    Dim down = False
    Dim mybrush = Brushes.SteelBlue
    Dim RND As New Random()
    Dim randomcase As Int32
    Dim randomitem As Int32
    Dim lootcase As String
    Dim lootgun As String
    ''' <summary>
    ''' Counts Timer1 ticks since signing and is never reset, so the reveal happens on the second
    ''' tick.
    ''' </summary>
    Dim counter As Int32
    Dim randomid As Double
    ''' <summary>
    ''' Filled in Load and cleared in Closing; only element 0 is read, as a resource name and for
    ''' the stattrak prefix check.
    ''' </summary>
    Dim aryTextFile As String()
    Dim maxval As Int32

    Sub buttonclicksound()
        If My.Settings.mute = False Then My.Computer.Audio.Play(My.Resources.buttonclick, AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' Only the first contract flag found true, in this order, is cleared.
    ''' </summary>
    Private Sub tradesheet_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Settings.consumer_contract = True Then
            My.Settings.consumer_contract = False
        ElseIf My.Settings.industrial_contract = True Then
            My.Settings.industrial_contract = False
        ElseIf My.Settings.milspec_contract = True Then
            My.Settings.milspec_contract = False
        ElseIf My.Settings.restricted_contract = True Then
            My.Settings.restricted_contract = False
        ElseIf My.Settings.classified_contract = True Then
            My.Settings.classified_contract = False
        End If
        My.Settings.tradecontractloot = Nothing
        My.Settings.Save()
        aryTextFile = Nothing
        Form1.loadinv()
    End Sub

    Private Sub tradesheet_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub


    Private Sub tradesheet_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub tradesheet_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub

    Private Sub tradesheet_Load(sender As Object, e As EventArgs) Handles Me.Load
        If My.Settings.mute = False Then My.Computer.Audio.Play(My.Resources.item_paper_pickup, AudioPlayMode.Background)

        PictureBox2.Image = Nothing
        Label3.Text = My.Settings.name
        ' The upper bound of Next is exclusive, so the id falls between 55555555 and 999999998.
        randomid = RND.Next(55555555, 999999999)
        Label4.Text = randomid

        ' A value with no comma gives a one-element array holding the whole string; "a,b" gives
        ' "a" and "b".
        aryTextFile = My.Settings.tradecontractloot.ToString.Split(",")
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes the contract form as well, so both windows go away together.
        tradecontract.Close()
        Me.Close()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        buttonclicksound()
        Button19.Visible = False
        Button1.Enabled = False
        Button1.Enabled = True
        Button1.Text = "Okay"

        ' The saved inventory becomes the items still listed on the contract form, plus the whole
        ' unsplit reward setting as one more entry.
        My.Settings.inventory.Clear()
        For Each itm In tradecontract.tradeListBox1.Items
            My.Settings.inventory.Add(CStr(itm))
        Next

        My.Settings.inventory.Add(My.Settings.tradecontractloot)

        My.Settings.resetinventory = True
        My.Settings.Save()

        ' Starts the delayed reveal; Form1 reloads the inventory right away, before the reward is
        ' shown.
        Timer1.Enabled = True
        BackgroundImage = My.Resources.approved_improvedcontract
        If My.Settings.mute = False Then My.Computer.Audio.Play(My.Resources.csgo_ui_contract_seal, AudioPlayMode.Background)
        Form1.loadinv()
        Form1.updateshit()
    End Sub

    Sub commonsound()
        If My.Settings.mute = False Then My.Computer.Audio.Play(My.Resources.item_drop1_common, AudioPlayMode.Background)
    End Sub

    Sub uncommonsound()
        If My.Settings.mute = False Then My.Computer.Audio.Play(My.Resources.item_drop2_uncommon, AudioPlayMode.Background)
    End Sub

    Sub raresound()
        If My.Settings.mute = False Then My.Computer.Audio.Play(My.Resources.item_drop3_rare, AudioPlayMode.Background)
    End Sub

    Sub mythicalsound()
        If My.Settings.mute = False Then My.Computer.Audio.Play(My.Resources.item_drop4_mythical, AudioPlayMode.Background)
    End Sub

    Sub legendarysound()
        If My.Settings.mute = False Then My.Computer.Audio.Play(My.Resources.item_drop5_legendary, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Plays the reward's drop sound and gives its XP. The reward is one grade above the contract's
    ''' flag, and StatTrak when its name is.
    ''' </summary>
    Sub lootsound()
        ' This check is case-sensitive. Example: with milspec_contract set, the mythical sound
        ' plays and xp grows by purplexp (or stattrakpurplexp) times xprate. Restricted and
        ' classified contracts share the legendary sound but give different XP.
        Dim stattrak As Boolean = aryTextFile(0).StartsWith("stattrak")
        If My.Settings.consumer_contract = True Then
            uncommonsound()
            Form1.xp += If(stattrak, Form1.stattrakindustrialxp, Form1.industrialxp) * Form1.xprate
        ElseIf My.Settings.industrial_contract = True Then
            raresound()
            Form1.xp += If(stattrak, Form1.stattrakbluexp, Form1.bluexp) * Form1.xprate
        ElseIf My.Settings.milspec_contract = True Then
            mythicalsound()
            Form1.xp += If(stattrak, Form1.stattrakpurplexp, Form1.purplexp) * Form1.xprate
        ElseIf My.Settings.restricted_contract = True Then
            legendarysound()
            Form1.xp += If(stattrak, Form1.stattrakpinkxp, Form1.pinkxp) * Form1.xprate
        ElseIf My.Settings.classified_contract = True Then
            legendarysound()
            Form1.xp += If(stattrak, Form1.stattrakredxp, Form1.redxp) * Form1.xprate
        End If
        Form1.updateshit()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        counter += 1
        If counter >= 2 Then
            PictureBox2.BackgroundImage = My.Resources.bgcontract
            PictureBox2.BackgroundImageLayout = ImageLayout.Center

            lootsound()
            ' The timer is switched off in the same tick, so the XP is awarded only once per
            ' signing.
            Timer1.Enabled = False
            ' GetObject looks the reward up by name and returns Nothing when no resource matches,
            ' which leaves the picture empty.
            craftedwep.Image = My.Resources.ResourceManager.GetObject(aryTextFile(0))
            craftedwep.SizeMode = PictureBoxSizeMode.StretchImage
            Label2.Visible = True
            Label3.Visible = False
            Label4.Visible = False
            craftedwep.Visible = True
        End If
    End Sub

    Private Sub PictureBox2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        down = True
        ' Any press on the pad enables submission, whatever is then drawn.
        Button19.Enabled = True
    End Sub


    Private Sub PictureBox2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        If down = True Then
            ' Drawing goes straight to the screen, so the next repaint of PictureBox2 erases the
            ' signature.
            Using myGraphics As Graphics = PictureBox2.CreateGraphics()
                ' Each move paints a 4 by 4 dot whose top-left corner is at the pointer.
                myGraphics.FillEllipse(mybrush, e.X, e.Y, 4, 4)
            End Using
        End If
    End Sub

    Private Sub PictureBox2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        down = False
    End Sub
End Class
