''' <summary>
''' The player's options: the number of cases opened, the username and profile picture shown on
''' the main window, mute and the main menu music. Each change is saved at once. Borderless,
''' dragged by its background and closed through the "X" label.
''' </summary>
Public NotInheritable Class Options
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Puts every saved setting back to its default: counts, points, bank balance, inventory,
    ''' statements, level and achievements. The caller saves.
    ''' </summary>
    Public Sub resetgame()
        My.Settings.Reset()
    End Sub

    Private Sub Options_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Me.drag = True
        Me.mousex = Cursor.Position.X - Me.Left
        Me.mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Options_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If Me.drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Options_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Me.drag = False
    End Sub

    Private Sub Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label23.Text = My.Settings.numberofcases
        TextBox1.Text = My.Settings.name
        CheckBox1.Checked = My.Settings.mute
        CheckBox2.Checked = My.Settings.mainmenumusic
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.name = TextBox1.Text
        My.Settings.Save()
        Form1.username.Text = My.Settings.name
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            My.Settings.avatar = OpenFileDialog1.FileName
            My.Settings.Save()
            Form1.avatar.Image = Image.FromFile(My.Settings.avatar)
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        My.Settings.mute = CheckBox1.Checked
        My.Settings.Save()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        My.Settings.mainmenumusic = CheckBox2.Checked
        My.Settings.Save()
    End Sub
End Class
