<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addfunds
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.price5 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.price10 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.price15 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.price20 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.price50 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.price100 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(808, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(11, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(217, 21)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Add funds to Steam Wallet:"
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.Color.Green
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(727, 129)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(93, 38)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Add funds"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Panel1.Controls.Add(Me.price5)
        Me.Panel1.Location = New System.Drawing.Point(12, 89)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(711, 38)
        Me.Panel1.TabIndex = 76
        '
        'price5
        '
        Me.price5.BackColor = System.Drawing.Color.Black
        Me.price5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.price5.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.price5.ForeColor = System.Drawing.Color.White
        Me.price5.Location = New System.Drawing.Point(2, 3)
        Me.price5.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.price5.Name = "price5"
        Me.price5.ReadOnly = True
        Me.price5.Size = New System.Drawing.Size(77, 28)
        Me.price5.TabIndex = 86
        Me.price5.Text = "#PRICE"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Panel2.Controls.Add(Me.price10)
        Me.Panel2.Location = New System.Drawing.Point(12, 129)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(711, 38)
        Me.Panel2.TabIndex = 77
        '
        'price10
        '
        Me.price10.BackColor = System.Drawing.Color.Black
        Me.price10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.price10.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.price10.ForeColor = System.Drawing.Color.White
        Me.price10.Location = New System.Drawing.Point(2, 3)
        Me.price10.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.price10.Name = "price10"
        Me.price10.ReadOnly = True
        Me.price10.Size = New System.Drawing.Size(72, 28)
        Me.price10.TabIndex = 87
        Me.price10.Text = "#PRICE"
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.Color.Green
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(727, 89)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 38)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Add funds"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Panel3.Controls.Add(Me.price15)
        Me.Panel3.Location = New System.Drawing.Point(12, 169)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(711, 38)
        Me.Panel3.TabIndex = 79
        '
        'price15
        '
        Me.price15.BackColor = System.Drawing.Color.Black
        Me.price15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.price15.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.price15.ForeColor = System.Drawing.Color.White
        Me.price15.Location = New System.Drawing.Point(2, 3)
        Me.price15.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.price15.Name = "price15"
        Me.price15.ReadOnly = True
        Me.price15.Size = New System.Drawing.Size(72, 28)
        Me.price15.TabIndex = 88
        Me.price15.Text = "#PRICE"
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.BackColor = System.Drawing.Color.Green
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(727, 169)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(93, 38)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Add funds"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Panel4.Controls.Add(Me.price20)
        Me.Panel4.Location = New System.Drawing.Point(12, 209)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(711, 38)
        Me.Panel4.TabIndex = 81
        '
        'price20
        '
        Me.price20.BackColor = System.Drawing.Color.Black
        Me.price20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.price20.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.price20.ForeColor = System.Drawing.Color.White
        Me.price20.Location = New System.Drawing.Point(2, 3)
        Me.price20.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.price20.Name = "price20"
        Me.price20.ReadOnly = True
        Me.price20.Size = New System.Drawing.Size(72, 28)
        Me.price20.TabIndex = 89
        Me.price20.Text = "#PRICE"
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackColor = System.Drawing.Color.Green
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(727, 209)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(93, 38)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Add funds"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Panel5.Controls.Add(Me.price50)
        Me.Panel5.Location = New System.Drawing.Point(12, 249)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(711, 38)
        Me.Panel5.TabIndex = 83
        '
        'price50
        '
        Me.price50.BackColor = System.Drawing.Color.Black
        Me.price50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.price50.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.price50.ForeColor = System.Drawing.Color.White
        Me.price50.Location = New System.Drawing.Point(2, 3)
        Me.price50.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.price50.Name = "price50"
        Me.price50.ReadOnly = True
        Me.price50.Size = New System.Drawing.Size(72, 28)
        Me.price50.TabIndex = 90
        Me.price50.Text = "#PRICE"
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.BackColor = System.Drawing.Color.Green
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(727, 249)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(93, 38)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Add funds"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Panel6.Controls.Add(Me.price100)
        Me.Panel6.Location = New System.Drawing.Point(12, 290)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(711, 38)
        Me.Panel6.TabIndex = 85
        '
        'price100
        '
        Me.price100.BackColor = System.Drawing.Color.Black
        Me.price100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.price100.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.price100.ForeColor = System.Drawing.Color.White
        Me.price100.Location = New System.Drawing.Point(2, 3)
        Me.price100.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.price100.Name = "price100"
        Me.price100.ReadOnly = True
        Me.price100.Size = New System.Drawing.Size(94, 28)
        Me.price100.TabIndex = 91
        Me.price100.Text = "#PRICE"
        '
        'Button6
        '
        Me.Button6.AutoSize = True
        Me.Button6.BackColor = System.Drawing.Color.Green
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(727, 289)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(93, 38)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Add funds"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'addfunds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(833, 346)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "addfunds"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "addfunds"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents price5 As System.Windows.Forms.TextBox
    Friend WithEvents price10 As System.Windows.Forms.TextBox
    Friend WithEvents price15 As System.Windows.Forms.TextBox
    Friend WithEvents price20 As System.Windows.Forms.TextBox
    Friend WithEvents price50 As System.Windows.Forms.TextBox
    Friend WithEvents price100 As System.Windows.Forms.TextBox
End Class
