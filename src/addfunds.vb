''' <summary>
''' A window that moves fixed amounts of 5, 10, 15, 20, 50 or 100 from the saved bank balance into
''' points, and can be dragged by its body. Each purchase button first picks a random payee label
''' and asks for confirmation. It then checks the balance against that button's price label. If the
''' balance is enough, it debits the balance, credits points, logs a statement line, saves settings,
''' refreshes the other forms and closes. The price labels are filled in Load, and the buttons'
''' balance checks read them back. The drag fields are set on mouse down, used on mouse move and
''' cleared on mouse up.
''' </summary>
Public NotInheritable Class addfunds
    ''' <summary>
    ''' True only between MouseDown and MouseUp, so MouseMove repositions the form only during a
    ''' press.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's left edge, kept so the grab point stays under the cursor; e.g.
    ''' Left 200 and cursor X 230 give 30, and a later cursor X of 300 puts Left at 270.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
    Dim RND As New Random
    ''' <summary>
    ''' Last roll from randommessagebro, always in 1 to 99.
    ''' </summary>
    Public randomlog As Integer
    ''' <summary>
    ''' Payee text set by randommessagebro before each confirmation and copied into the statement
    ''' line.
    ''' </summary>
    Public randommessage As String

    ''' <summary>
    ''' Shows points with two decimals on the marketplace form, then runs two independent checks, so
    ''' a balance of 0 shows the low-balance warning and then the game-over message.
    ''' </summary>
    Sub updatesteamwallet()
        marketplace.gopoints.Text = FormatNumber(My.Settings.points, 2)
        If My.Settings.bankbalance <= 100 Then
            MsgBox("Your bank account balance is $100 or less. If your balance reaches 0, it's game over!")
        End If
        If My.Settings.bankbalance <= 0 Then
            MsgBox("You're broke! Game over. Restart game and play again!")
            ' Saving after resetgame stores whatever the reset leaves in the settings before the
            ' main form is closed.
            Options.resetgame()
            My.Settings.Save()
            Form1.Close()
        End If
    End Sub

    Private Sub addfunds_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Me.drag = True
        Me.mousex = Cursor.Position.X - Me.Left
        Me.mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub addfunds_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If Me.drag Then
            'since I did not dock my form to the top, bottom, right, or left of the screen, cursor.position.x determines the ABSOLUTE x position of the mouse
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub addfunds_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Me.drag = False
    End Sub

    ''' <summary>
    ''' Integers assigned to Text become strings such as "5", and each button's balance check reads
    ''' its label back.
    ''' </summary>
    Private Sub addfunds_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim int As Integer
        int = 5
        price5.Text = int
        int = 10
        price10.Text = int
        int = 15
        price15.Text = int
        int = 20
        price20.Text = int
        int = 50
        price50.Text = int
        int = 100
        price100.Text = int
    End Sub

    ''' <summary>
    ''' Closes without touching the balance, points or statements.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Maps the roll to a payee in bands of five: 1 to 5 gives the first label, and so on up to 36
    ''' to 40. Everything from 41 gives the last one, so a roll of 37 yields "BANKRUPTCY". The upper
    ''' bound of Next is exclusive, so 100 is never drawn.
    ''' </summary>
    Sub randommessagebro()
        randomlog = RND.Next(1, 100)
        If randomlog <= 5 Then
            randommessage = "GABEN'S RETIREMENT FUNDS"
        ElseIf randomlog <= 10 Then
            randommessage = "NOFOOD4ULOL"
        ElseIf randomlog <= 15 Then
            randommessage = "VALVe SNACK ROOM"
        ElseIf randomlog <= 20 Then
            randommessage = "WINTERSALES"
        ElseIf randomlog <= 25 Then
            randommessage = "HALFLIFE 3 DEVELOPMENT"
        ElseIf randomlog <= 30 Then
            randommessage = "GAMBLING ADDICTION"
        ElseIf randomlog <= 35 Then
            randommessage = "VOLVO"
        ElseIf randomlog <= 40 Then
            randommessage = "BANKRUPTCY"
        ElseIf randomlog <= 100 Then
            randommessage = "VALVE CORP"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The payee is fixed before the dialog, so a declined purchase still uses up a random
        ' roll.
        randommessagebro()
        If MessageBox.Show("Are you sure you want to add " & price5.Text & "?", "Confirm purchase:", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' A purchase is refused if the balance is below the amount in price5 or is not
            ' positive; e.g. a balance of 3 is refused and a balance of 5 passes.
            If My.Settings.bankbalance < price5.Text Or My.Settings.bankbalance <= 0 Then
                MsgBox("Unable to complete transaction due to insufficient funds.")
            Else
                ' The debit and credit use the literal 5, which matches the value Load puts in
                ' price5.
                My.Settings.bankbalance -= 5
                My.Settings.points += 5
                My.Settings.statements.Add("Payment of $5.00 TO " & randommessage)
                ' Settings are saved before updatesteamwallet, which may reset the game and close
                ' the main form.
                My.Settings.Save()
                marketactivity.moneybalance.Text = My.Settings.bankbalance
                updatesteamwallet()
                ' The window closes only after a completed purchase; a refusal leaves it open for
                ' another choice.
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Button1_Click for 10, checked against price10.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        randommessagebro()
        If MessageBox.Show("Are you sure you want to add " & price10.Text & "?", "Confirm purchase:", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            If My.Settings.bankbalance < price10.Text Or My.Settings.bankbalance <= 0 Then
                MsgBox("Unable to complete transaction due to insufficient funds.")
            Else
                My.Settings.bankbalance -= 10
                My.Settings.points += 10
                My.Settings.statements.Add("Payment of $10.00 TO " & randommessage)
                My.Settings.Save()
                marketactivity.moneybalance.Text = My.Settings.bankbalance
                updatesteamwallet()
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow for 15, checked against price15.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        randommessagebro()
        If MessageBox.Show("Are you sure you want to add " & price15.Text & "?", "Confirm purchase:", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            If My.Settings.bankbalance < price15.Text Or My.Settings.bankbalance <= 0 Then
                MsgBox("Unable to complete transaction due to insufficient funds.")
            Else
                My.Settings.bankbalance -= 15
                My.Settings.points += 15
                My.Settings.statements.Add("Payment of $15.00 TO " & randommessage)
                My.Settings.Save()
                marketactivity.moneybalance.Text = My.Settings.bankbalance
                updatesteamwallet()
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow for 20, checked against price20.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        randommessagebro()
        If MessageBox.Show("Are you sure you want to add " & price20.Text & "?", "Confirm purchase:", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            If My.Settings.bankbalance < price20.Text Or My.Settings.bankbalance <= 0 Then
                MsgBox("Unable to complete transaction due to insufficient funds.")
            Else
                My.Settings.bankbalance -= 20
                My.Settings.points += 20
                My.Settings.statements.Add("Payment of $20.00 TO " & randommessage)
                My.Settings.Save()
                marketactivity.moneybalance.Text = My.Settings.bankbalance
                updatesteamwallet()
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow for 50, checked against price50.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        randommessagebro()
        If MessageBox.Show("Are you sure you want to add " & price50.Text & "?", "Confirm purchase:", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            If My.Settings.bankbalance < price50.Text Or My.Settings.bankbalance <= 0 Then
                MsgBox("Unable to complete transaction due to insufficient funds.")
            Else
                My.Settings.bankbalance -= 50
                My.Settings.points += 50
                My.Settings.statements.Add("Payment of $50.00 TO " & randommessage)
                My.Settings.Save()
                marketactivity.moneybalance.Text = My.Settings.bankbalance
                updatesteamwallet()
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow for the largest amount, 100, checked against price100. Any balance of 100 or less
    ''' left after this purchase triggers the low-balance warning in updatesteamwallet.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        randommessagebro()
        If MessageBox.Show("Are you sure you want to add " & price100.Text & "?", "Confirm purchase:", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            If My.Settings.bankbalance < price100.Text Or My.Settings.bankbalance <= 0 Then
                MsgBox("Unable to complete transaction due to insufficient funds.")
            Else
                My.Settings.bankbalance -= 100
                My.Settings.points += 100
                My.Settings.statements.Add("Payment of $100.00 TO " & randommessage)
                My.Settings.Save()
                marketactivity.moneybalance.Text = My.Settings.bankbalance
                updatesteamwallet()
                Me.Close()
            End If
        End If
    End Sub
End Class
