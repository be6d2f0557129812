<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class tradecontract
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts False; no shown code changes it.
    ''' </summary>
    Private deletegun As Boolean = False
    ''' <summary>
    ''' Both start coordinates begin at 5, the same as the second pair, startlocation1x and
    ''' startlocation1y, declared below.
    ''' </summary>
    Private startlocationx As Integer = 5
    Private startlocationy As Integer = 5


    ''' <summary>
    ''' Has no initializer, so it starts at 0 like inventorynewline1, which sets 0 explicitly.
    ''' </summary>
    Private inventorynewline As Integer
    Private randomitem As Integer
    Private startlocation1x As Integer = 5
    Private startlocation1y As Integer = 5
    Private inventorynewline1 As Integer = 0
    Private a As Integer = 0


    'at the beginning nothing is set to win in a case
    Private wepgrade As String


    ''' <summary>
    ''' These twenty-three collection flags, from chroma2 through package_train, all start False.
    ''' </summary>
    Private chroma2 As Boolean = False
    Private falchion As Boolean = False
    Private wepcase1 As Boolean = False
    Private wepcase2 As Boolean = False
    Private wepcase3 As Boolean = False
    Private esports2013 As Boolean = False
    Private esportswinter As Boolean = False
    Private esports2014 As Boolean = False
    Private huntsman As Boolean = False
    Private bravo As Boolean = False
    Private breakout As Boolean = False
    Private phoenix As Boolean = False
    Private vanguard As Boolean = False
    Private winoff As Boolean = False
    Private chroma As Boolean = False
    Private shadow As Boolean = False
    Private package_cache As Boolean = False
    Private package_cobble As Boolean = False
    Private package_dust2 As Boolean = False
    Private package_inferno As Boolean = False
    Private package_mirage As Boolean = False
    Private package_overpass As Boolean = False
    Private package_train As Boolean = False
    ''' <summary>
    ''' Each StatTrak flag pairs with the collection flag of the same name above, and all of them
    ''' start False.
    ''' </summary>
    Private stattrakchroma2 As Boolean = False
    Private stattrakfalchion As Boolean = False
    Private stattrakwepcase1 As Boolean = False
    Private stattrakwepcase2 As Boolean = False
    Private stattrakwepcase3 As Boolean = False
    Private stattrakesports2013 As Boolean = False
    Private stattrakesportswinter As Boolean = False
    Private stattrakesports2014 As Boolean = False
    Private stattrakhuntsman As Boolean = False
    Private stattrakbravo As Boolean = False
    Private stattrakbreakout As Boolean = False
    Private stattrakphoenix As Boolean = False
    Private stattrakvanguard As Boolean = False
    Private stattrakwinoff As Boolean = False
    Private stattrakchroma As Boolean = False
    Private stattrakshadow As Boolean = False
    Private stattrakpackage_cache As Boolean = False
    Private stattrakpackage_cobble As Boolean = False
    Private stattrakpackage_dust2 As Boolean = False
    Private stattrakpackage_inferno As Boolean = False
    Private stattrakpackage_mirage As Boolean = False
    Private stattrakpackage_overpass As Boolean = False
    Private stattrakpackage_train As Boolean = False


    'at the start the chance condition is nothing
    Private chancecondition As String
    ''' <summary>
    ''' Uninitialised Integer, so it starts at 0; aryTextFile and thepicname below start as Nothing.
    ''' </summary>
    Private conditiontype As Integer
    Private aryTextFile As String()

    Private thepicname As String

    ''' <summary>
    ''' InitializeComponent must run first; until it does, every control field below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Components are released only when called from Dispose, not from the finalizer, and
            ' only if the container was created.
            If disposing AndAlso components IsNot Nothing Then
                ' The container holds only Timer1, which InitializeComponent creates with
                ' Me.components; child controls are released by the base form instead.
                components.Dispose()
            End If
        Finally
            ' Passing the same flag lets Form release its window handle and dispose the controls
            ' in its Controls collection only on an explicit Dispose.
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
        Me.components = New System.ComponentModel.Container()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tradeListBox2 = New System.Windows.Forms.ListBox()
        Me.tradeListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.industrial = New System.Windows.Forms.RadioButton()
        Me.milspec = New System.Windows.Forms.RadioButton()
        Me.covert = New System.Windows.Forms.RadioButton()
        Me.classified = New System.Windows.Forms.RadioButton()
        Me.restricted = New System.Windows.Forms.RadioButton()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(904, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "X"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Location = New System.Drawing.Point(122, 33)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(687, 258)
        Me.Panel1.TabIndex = 5
        '
        'tradeListBox2
        '
        Me.tradeListBox2.FormattingEnabled = True
        Me.tradeListBox2.Location = New System.Drawing.Point(26, 573)
        Me.tradeListBox2.Name = "tradeListBox2"
        Me.tradeListBox2.Size = New System.Drawing.Size(33, 17)
        Me.tradeListBox2.TabIndex = 14
        Me.tradeListBox2.Visible = False
        '
        'tradeListBox1
        '
        Me.tradeListBox1.FormattingEnabled = True
        Me.tradeListBox1.Location = New System.Drawing.Point(64, 573)
        Me.tradeListBox1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.tradeListBox1.Name = "tradeListBox1"
        Me.tradeListBox1.Size = New System.Drawing.Size(51, 17)
        Me.tradeListBox1.TabIndex = 6
        Me.tradeListBox1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Location = New System.Drawing.Point(122, 304)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(687, 258)
        Me.Panel2.TabIndex = 7
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Panel3.Controls.Add(Me.industrial)
        Me.Panel3.Controls.Add(Me.milspec)
        Me.Panel3.Controls.Add(Me.covert)
        Me.Panel3.Controls.Add(Me.classified)
        Me.Panel3.Controls.Add(Me.restricted)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Location = New System.Drawing.Point(135, 568)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(66, 27)
        Me.Panel3.TabIndex = 12
        Me.Panel3.Visible = False
        '
        'industrial
        '
        Me.industrial.AutoSize = True
        Me.industrial.ForeColor = System.Drawing.Color.White
        Me.industrial.Location = New System.Drawing.Point(119, 7)
        Me.industrial.Name = "industrial"
        Me.industrial.Size = New System.Drawing.Size(66, 17)
        Me.industrial.TabIndex = 20
        Me.industrial.TabStop = True
        Me.industrial.Text = "industrial"
        Me.industrial.UseVisualStyleBackColor = True
        '
        'milspec
        '
        Me.milspec.AutoSize = True
        Me.milspec.ForeColor = System.Drawing.Color.White
        Me.milspec.Location = New System.Drawing.Point(185, 7)
        Me.milspec.Name = "milspec"
        Me.milspec.Size = New System.Drawing.Size(60, 17)
        Me.milspec.TabIndex = 19
        Me.milspec.TabStop = True
        Me.milspec.Text = "milspec"
        Me.milspec.UseVisualStyleBackColor = True
        '
        'covert
        '
        Me.covert.AutoSize = True
        Me.covert.ForeColor = System.Drawing.Color.White
        Me.covert.Location = New System.Drawing.Point(395, 7)
        Me.covert.Name = "covert"
        Me.covert.Size = New System.Drawing.Size(55, 17)
        Me.covert.TabIndex = 18
        Me.covert.TabStop = True
        Me.covert.Text = "covert"
        Me.covert.UseVisualStyleBackColor = True
        '
        'classified
        '
        Me.classified.AutoSize = True
        Me.classified.ForeColor = System.Drawing.Color.White
        Me.classified.Location = New System.Drawing.Point(325, 7)
        Me.classified.Name = "classified"
        Me.classified.Size = New System.Drawing.Size(68, 17)
        Me.classified.TabIndex = 17
        Me.classified.TabStop = True
        Me.classified.Text = "classified"
        Me.classified.UseVisualStyleBackColor = True
        '
        'restricted
        '
        Me.restricted.AutoSize = True
        Me.restricted.ForeColor = System.Drawing.Color.White
        Me.restricted.Location = New System.Drawing.Point(251, 7)
        Me.restricted.Name = "restricted"
        Me.restricted.Size = New System.Drawing.Size(68, 17)
        Me.restricted.TabIndex = 16
        Me.restricted.TabStop = True
        Me.restricted.Text = "restricted"
        Me.restricted.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.White
        Me.CheckBox4.Location = New System.Drawing.Point(30, 7)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox4.TabIndex = 15
        Me.CheckBox4.Text = "StatTrak"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.AutoSize = True
        Me.Button19.BackColor = System.Drawing.Color.Green
        Me.Button19.Enabled = False
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(431, 573)
        Me.Button19.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(68, 23)
        Me.Button19.TabIndex = 13
        Me.Button19.Text = "Proceed..."
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(391, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 21)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "TRADE CONTRACT"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(929, 28)
        Me.Panel4.TabIndex = 16
        '
        'tradecontract
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(930, 602)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.tradeListBox1)
        Me.Controls.Add(Me.tradeListBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "tradecontract"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "cheatconsole"
        Me.TopMost = True
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' Label2 shows "X" near the right edge of the header strip Panel4, at x 904 in a
    ''' 929-pixel-wide panel.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel1 and Panel2 are both 687 by 258 with AutoScroll, so content placed beyond their bounds
    ''' gets scroll bars; Panel1 sits at y 33 and Panel2 at y 304, which leaves a 13-pixel gap (33 +
    ''' 258 = 291).
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Both trade list boxes start hidden.
    ''' </summary>
    Friend WithEvents tradeListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Same size and style as Panel1 but with a slightly different background colour.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Panel3 holds the grade radio buttons and the StatTrak check box, and it starts hidden.
    ''' </summary>
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The proceed button starts disabled.
    ''' </summary>
    Friend WithEvents Button19 As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer1 is added to the components container, so disposing the form also disposes the timer.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Sits at (26, 573), left of tradeListBox1, at the same height.
    ''' </summary>
    Friend WithEvents tradeListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Sits inside Panel3, so it is hidden whenever that panel is hidden.
    ''' </summary>
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' All five grade radio buttons share Panel3 as their container, so WinForms lets only one of
    ''' them be checked at a time; from left to right they run industrial, milspec, restricted,
    ''' classified, covert.
    ''' </summary>
    Friend WithEvents covert As System.Windows.Forms.RadioButton
    Friend WithEvents classified As System.Windows.Forms.RadioButton
    Friend WithEvents restricted As System.Windows.Forms.RadioButton
    Friend WithEvents industrial As System.Windows.Forms.RadioButton
    Friend WithEvents milspec As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The form has no border style and so no system title bar; this 929 by 28 strip at (1, 1)
    ''' spans the 930-wide client area and carries the title and the "X" label.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
