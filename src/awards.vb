''' <summary>
''' Shows the nine achievements that cheevotimer awards, each with its unlocked picture once its
''' cheevo flag is set and its locked picture until then. Borderless, dragged by its background and
''' closed through the "X" label.
''' </summary>
Public NotInheritable Class awards
    ''' <summary>
    ''' True only from a mouse press on the form until its release, and MouseMove checks it before
    ''' moving the window.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Holds the cursor's offset from the form's left edge, taken on mouse down; mousey does the
    ''' same for the top edge.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    Private Sub awards_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Me.drag = True
        Me.mousex = Cursor.Position.X - Me.Left
        Me.mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub awards_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If Me.drag Then
            ' A grab at screen X 500 with Left at 420 gives mousex 80, so a cursor at X 600 puts
            ' Left at 520.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub awards_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Me.drag = False
    End Sub

    ''' <summary>
    ''' Each flag is read only when the form loads, so a reward earned while the window is open
    ''' shows only on a later load.
    ''' </summary>
    Private Sub awards_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cheevo1pic.BackgroundImage = If(My.Settings.cheevo1, My.Resources.cheevo1, My.Resources.lockedcheevo1)
        cheevo2pic.BackgroundImage = If(My.Settings.cheevo2, My.Resources.cheevo2, My.Resources.cheevo2locked)
        cheevo3pic.BackgroundImage = If(My.Settings.cheevo3, My.Resources.cheevo3, My.Resources.cheevo3locked)
        cheevo4pic.BackgroundImage = If(My.Settings.cheevo4, My.Resources.cheevo4, My.Resources.cheevo4locked)
        cheevo5pic.BackgroundImage = If(My.Settings.cheevo5, My.Resources.cheevo5, My.Resources.cheevo5locked)
        cheevo6pic.BackgroundImage = If(My.Settings.cheevo6, My.Resources.cheevo6, My.Resources.cheevo6locked)
        cheevo7pic.BackgroundImage = If(My.Settings.cheevo7, My.Resources.cheevo7, My.Resources.cheevo7locked)
        ' The last two rewards use rank pictures rather than cheevo images, each with its own
        ' locked picture.
        cheevo8pic.BackgroundImage = If(My.Settings.cheevo8, My.Resources.Csgo_rank_level20, My.Resources.Csgo_rank_level20locked)
        cheevo9pic.BackgroundImage = If(My.Settings.cheevo9, My.Resources.Csgo_ranklevel40, My.Resources.Csgo_ranklevel40locked)
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()
    End Sub
End Class
