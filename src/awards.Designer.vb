<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class awards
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cheevo1pic = New System.Windows.Forms.PictureBox()
        Me.cheevo1title = New System.Windows.Forms.Label()
        Me.cheevo2pic = New System.Windows.Forms.PictureBox()
        Me.cheevo2title = New System.Windows.Forms.Label()
        Me.cheevo3pic = New System.Windows.Forms.PictureBox()
        Me.cheevo3title = New System.Windows.Forms.Label()
        Me.cheevo4pic = New System.Windows.Forms.PictureBox()
        Me.cheevo4title = New System.Windows.Forms.Label()
        Me.cheevo5pic = New System.Windows.Forms.PictureBox()
        Me.cheevo5title = New System.Windows.Forms.Label()
        Me.cheevo6pic = New System.Windows.Forms.PictureBox()
        Me.cheevo6title = New System.Windows.Forms.Label()
        Me.cheevo7pic = New System.Windows.Forms.PictureBox()
        Me.cheevo7title = New System.Windows.Forms.Label()
        Me.cheevo8pic = New System.Windows.Forms.PictureBox()
        Me.cheevo8title = New System.Windows.Forms.Label()
        Me.cheevo9pic = New System.Windows.Forms.PictureBox()
        Me.cheevo9title = New System.Windows.Forms.Label()
        CType(Me.cheevo1pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cheevo2pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cheevo3pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cheevo4pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cheevo5pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cheevo6pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cheevo7pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cheevo8pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cheevo9pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(440, 9)
        Me.Label1.Text = "X"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 9)
        Me.Label2.Text = "Achievements"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        '
        'cheevo1pic
        '
        Me.cheevo1pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo1pic.Location = New System.Drawing.Point(15, 40)
        Me.cheevo1pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo1pic.Name = "cheevo1pic"
        Me.cheevo1pic.TabIndex = 2
        '
        'cheevo1title
        '
        Me.cheevo1title.AutoSize = True
        Me.cheevo1title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo1title.ForeColor = System.Drawing.Color.White
        Me.cheevo1title.Location = New System.Drawing.Point(90, 62)
        Me.cheevo1title.Text = "Babby's first blue."
        Me.cheevo1title.Name = "cheevo1title"
        Me.cheevo1title.TabIndex = 3
        '
        'cheevo2pic
        '
        Me.cheevo2pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo2pic.Location = New System.Drawing.Point(15, 110)
        Me.cheevo2pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo2pic.Name = "cheevo2pic"
        Me.cheevo2pic.TabIndex = 4
        '
        'cheevo2title
        '
        Me.cheevo2title.AutoSize = True
        Me.cheevo2title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo2title.ForeColor = System.Drawing.Color.White
        Me.cheevo2title.Location = New System.Drawing.Point(90, 132)
        Me.cheevo2title.Text = "Grimace"
        Me.cheevo2title.Name = "cheevo2title"
        Me.cheevo2title.TabIndex = 5
        '
        'cheevo3pic
        '
        Me.cheevo3pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo3pic.Location = New System.Drawing.Point(15, 180)
        Me.cheevo3pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo3pic.Name = "cheevo3pic"
        Me.cheevo3pic.TabIndex = 6
        '
        'cheevo3title
        '
        Me.cheevo3title.AutoSize = True
        Me.cheevo3title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo3title.ForeColor = System.Drawing.Color.White
        Me.cheevo3title.Location = New System.Drawing.Point(90, 202)
        Me.cheevo3title.Text = "So what?"
        Me.cheevo3title.Name = "cheevo3title"
        Me.cheevo3title.TabIndex = 7
        '
        'cheevo4pic
        '
        Me.cheevo4pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo4pic.Location = New System.Drawing.Point(15, 250)
        Me.cheevo4pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo4pic.Name = "cheevo4pic"
        Me.cheevo4pic.TabIndex = 8
        '
        'cheevo4title
        '
        Me.cheevo4title.AutoSize = True
        Me.cheevo4title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo4title.ForeColor = System.Drawing.Color.White
        Me.cheevo4title.Location = New System.Drawing.Point(90, 272)
        Me.cheevo4title.Text = "Reddy fReddy"
        Me.cheevo4title.Name = "cheevo4title"
        Me.cheevo4title.TabIndex = 9
        '
        'cheevo5pic
        '
        Me.cheevo5pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo5pic.Location = New System.Drawing.Point(15, 320)
        Me.cheevo5pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo5pic.Name = "cheevo5pic"
        Me.cheevo5pic.TabIndex = 10
        '
        'cheevo5title
        '
        Me.cheevo5title.AutoSize = True
        Me.cheevo5title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo5title.ForeColor = System.Drawing.Color.White
        Me.cheevo5title.Location = New System.Drawing.Point(90, 342)
        Me.cheevo5title.Text = "MOM GET THE CAMERA!!!111"
        Me.cheevo5title.Name = "cheevo5title"
        Me.cheevo5title.TabIndex = 11
        '
        'cheevo6pic
        '
        Me.cheevo6pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo6pic.Location = New System.Drawing.Point(15, 390)
        Me.cheevo6pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo6pic.Name = "cheevo6pic"
        Me.cheevo6pic.TabIndex = 12
        '
        'cheevo6title
        '
        Me.cheevo6title.AutoSize = True
        Me.cheevo6title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo6title.ForeColor = System.Drawing.Color.White
        Me.cheevo6title.Location = New System.Drawing.Point(90, 412)
        Me.cheevo6title.Text = "300 confirmed kills"
        Me.cheevo6title.Name = "cheevo6title"
        Me.cheevo6title.TabIndex = 13
        '
        'cheevo7pic
        '
        Me.cheevo7pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo7pic.Location = New System.Drawing.Point(15, 460)
        Me.cheevo7pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo7pic.Name = "cheevo7pic"
        Me.cheevo7pic.TabIndex = 14
        '
        'cheevo7title
        '
        Me.cheevo7title.AutoSize = True
        Me.cheevo7title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo7title.ForeColor = System.Drawing.Color.White
        Me.cheevo7title.Location = New System.Drawing.Point(90, 482)
        Me.cheevo7title.Text = "HL3 Funded"
        Me.cheevo7title.Name = "cheevo7title"
        Me.cheevo7title.TabIndex = 15
        '
        'cheevo8pic
        '
        Me.cheevo8pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo8pic.Location = New System.Drawing.Point(15, 530)
        Me.cheevo8pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo8pic.Name = "cheevo8pic"
        Me.cheevo8pic.TabIndex = 16
        '
        'cheevo8title
        '
        Me.cheevo8title.AutoSize = True
        Me.cheevo8title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo8title.ForeColor = System.Drawing.Color.White
        Me.cheevo8title.Location = New System.Drawing.Point(90, 552)
        Me.cheevo8title.Text = "Halfway There"
        Me.cheevo8title.Name = "cheevo8title"
        Me.cheevo8title.TabIndex = 17
        '
        'cheevo9pic
        '
        Me.cheevo9pic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevo9pic.Location = New System.Drawing.Point(15, 600)
        Me.cheevo9pic.Size = New System.Drawing.Size(64, 64)
        Me.cheevo9pic.Name = "cheevo9pic"
        Me.cheevo9pic.TabIndex = 18
        '
        'cheevo9title
        '
        Me.cheevo9title.AutoSize = True
        Me.cheevo9title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevo9title.ForeColor = System.Drawing.Color.White
        Me.cheevo9title.Location = New System.Drawing.Point(90, 622)
        Me.cheevo9title.Text = "Mad Max (Level)"
        Me.cheevo9title.Name = "cheevo9title"
        Me.cheevo9title.TabIndex = 19
        '
        'awards
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(460, 680)
        Me.Controls.Add(Me.cheevo9title)
        Me.Controls.Add(Me.cheevo9pic)
        Me.Controls.Add(Me.cheevo8title)
        Me.Controls.Add(Me.cheevo8pic)
        Me.Controls.Add(Me.cheevo7title)
        Me.Controls.Add(Me.cheevo7pic)
        Me.Controls.Add(Me.cheevo6title)
        Me.Controls.Add(Me.cheevo6pic)
        Me.Controls.Add(Me.cheevo5title)
        Me.Controls.Add(Me.cheevo5pic)
        Me.Controls.Add(Me.cheevo4title)
        Me.Controls.Add(Me.cheevo4pic)
        Me.Controls.Add(Me.cheevo3title)
        Me.Controls.Add(Me.cheevo3pic)
        Me.Controls.Add(Me.cheevo2title)
        Me.Controls.Add(Me.cheevo2pic)
        Me.Controls.Add(Me.cheevo1title)
        Me.Controls.Add(Me.cheevo1pic)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "awards"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "awards"
        Me.TopMost = True
        CType(Me.cheevo1pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cheevo2pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cheevo3pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cheevo4pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cheevo5pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cheevo6pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cheevo7pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cheevo8pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cheevo9pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cheevo1pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo1title As System.Windows.Forms.Label
    Friend WithEvents cheevo2pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo2title As System.Windows.Forms.Label
    Friend WithEvents cheevo3pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo3title As System.Windows.Forms.Label
    Friend WithEvents cheevo4pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo4title As System.Windows.Forms.Label
    Friend WithEvents cheevo5pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo5title As System.Windows.Forms.Label
    Friend WithEvents cheevo6pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo6title As System.Windows.Forms.Label
    Friend WithEvents cheevo7pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo7title As System.Windows.Forms.Label
    Friend WithEvents cheevo8pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo8title As System.Windows.Forms.Label
    Friend WithEvents cheevo9pic As System.Windows.Forms.PictureBox
    Friend WithEvents cheevo9title As System.Windows.Forms.Label
End Class
