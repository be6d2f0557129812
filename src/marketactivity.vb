''' <summary>
''' The bank side of the wallet: the balance, the countdown to the next paycheck (fed by
''' Form1.paychecktimer_Tick) and the bank statements. Add Funds moves money into the Steam Wallet.
''' Borderless, dragged by its background and closed through the "X" label.
''' </summary>
Public NotInheritable Class marketactivity
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub marketactivity_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Me.drag = True
        Me.mousex = Cursor.Position.X - Me.Left
        Me.mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub marketactivity_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If Me.drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub marketactivity_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Me.drag = False
    End Sub

    ''' <summary>
    ''' The statements are listed again each time the window comes forward, so a payment made in
    ''' addfunds shows once that dialog closes.
    ''' </summary>
    Private Sub marketactivity_Activated(sender As Object, e As EventArgs) Handles MyBase.Load, MyBase.Activated
        moneybalance.Text = My.Settings.bankbalance
        ListBox1.Items.Clear()
        For Each s As String In My.Settings.statements
            ListBox1.Items.Add(s)
        Next
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        addfunds.Show()
    End Sub
End Class
