Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.selectedkey = New System.Windows.Forms.PictureBox()
        Me.selectedcase = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.lootpanel = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.whatigot = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.lootpreview = New System.Windows.Forms.Panel()
        Me.preview20 = New System.Windows.Forms.PictureBox()
        Me.preview16 = New System.Windows.Forms.PictureBox()
        Me.preview19 = New System.Windows.Forms.PictureBox()
        Me.preview12 = New System.Windows.Forms.PictureBox()
        Me.preview11 = New System.Windows.Forms.PictureBox()
        Me.preview18 = New System.Windows.Forms.PictureBox()
        Me.preview15 = New System.Windows.Forms.PictureBox()
        Me.preview10 = New System.Windows.Forms.PictureBox()
        Me.preview17 = New System.Windows.Forms.PictureBox()
        Me.preview9 = New System.Windows.Forms.PictureBox()
        Me.preview14 = New System.Windows.Forms.PictureBox()
        Me.preview8 = New System.Windows.Forms.PictureBox()
        Me.preview7 = New System.Windows.Forms.PictureBox()
        Me.preview13 = New System.Windows.Forms.PictureBox()
        Me.preview6 = New System.Windows.Forms.PictureBox()
        Me.preview5 = New System.Windows.Forms.PictureBox()
        Me.preview4 = New System.Windows.Forms.PictureBox()
        Me.preview3 = New System.Windows.Forms.PictureBox()
        Me.preview2 = New System.Windows.Forms.PictureBox()
        Me.preview1 = New System.Windows.Forms.PictureBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.vanguardcaseamount = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.avatar = New System.Windows.Forms.PictureBox()
        Me.username = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.cheevobox = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cheevopic = New System.Windows.Forms.PictureBox()
        Me.cheevotitle = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.inventorypanel = New System.Windows.Forms.Panel()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.caseandkeypanel = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.unlockingpanel = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.debugchance = New System.Windows.Forms.TextBox()
        Me.debugbutton = New System.Windows.Forms.Button()
        Me.cheevotimer = New System.Windows.Forms.Timer(Me.components)
        Me.cheevoboxtimer = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ranklabel = New System.Windows.Forms.Label()
        Me.ranktitle = New System.Windows.Forms.Label()
        Me.xptimer = New System.Windows.Forms.Timer(Me.components)
        Me.rankicon = New System.Windows.Forms.PictureBox()
        Me.paychecktimer = New System.Windows.Forms.Timer(Me.components)
        Me.authorizepanel = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.authorize = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.second = New System.Windows.Forms.Label()
        Me.minute = New System.Windows.Forms.Label()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.Panel1.SuspendLayout()
        CType(Me.selectedkey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selectedcase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lootpanel.SuspendLayout()
        CType(Me.whatigot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.lootpreview.SuspendLayout()
        CType(Me.preview20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preview1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel27.SuspendLayout()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.avatar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cheevobox.SuspendLayout()
        CType(Me.cheevopic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.caseandkeypanel.SuspendLayout()
        Me.Panel39.SuspendLayout()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel31.SuspendLayout()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.unlockingpanel.SuspendLayout()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.rankicon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.authorizepanel.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.selectedkey)
        Me.Panel1.Controls.Add(Me.selectedcase)
        Me.Panel1.Controls.Add(Me.PictureBox56)
        Me.Panel1.Controls.Add(Me.PictureBox57)
        Me.Panel1.Controls.Add(Me.PictureBox58)
        Me.Panel1.Controls.Add(Me.PictureBox53)
        Me.Panel1.Controls.Add(Me.PictureBox54)
        Me.Panel1.Controls.Add(Me.PictureBox55)
        Me.Panel1.Controls.Add(Me.PictureBox50)
        Me.Panel1.Controls.Add(Me.PictureBox51)
        Me.Panel1.Controls.Add(Me.PictureBox52)
        Me.Panel1.Controls.Add(Me.PictureBox47)
        Me.Panel1.Controls.Add(Me.PictureBox48)
        Me.Panel1.Controls.Add(Me.PictureBox49)
        Me.Panel1.Controls.Add(Me.PictureBox43)
        Me.Panel1.Controls.Add(Me.PictureBox44)
        Me.Panel1.Controls.Add(Me.PictureBox45)
        Me.Panel1.Controls.Add(Me.PictureBox46)
        Me.Panel1.Controls.Add(Me.PictureBox39)
        Me.Panel1.Controls.Add(Me.PictureBox40)
        Me.Panel1.Controls.Add(Me.PictureBox41)
        Me.Panel1.Controls.Add(Me.PictureBox42)
        Me.Panel1.Controls.Add(Me.PictureBox35)
        Me.Panel1.Controls.Add(Me.PictureBox36)
        Me.Panel1.Controls.Add(Me.PictureBox37)
        Me.Panel1.Controls.Add(Me.PictureBox38)
        Me.Panel1.Controls.Add(Me.PictureBox31)
        Me.Panel1.Controls.Add(Me.PictureBox32)
        Me.Panel1.Controls.Add(Me.PictureBox33)
        Me.Panel1.Controls.Add(Me.PictureBox34)
        Me.Panel1.Controls.Add(Me.PictureBox27)
        Me.Panel1.Controls.Add(Me.PictureBox28)
        Me.Panel1.Controls.Add(Me.PictureBox29)
        Me.Panel1.Controls.Add(Me.PictureBox30)
        Me.Panel1.Controls.Add(Me.PictureBox23)
        Me.Panel1.Controls.Add(Me.PictureBox24)
        Me.Panel1.Controls.Add(Me.PictureBox25)
        Me.Panel1.Controls.Add(Me.PictureBox26)
        Me.Panel1.Controls.Add(Me.PictureBox19)
        Me.Panel1.Controls.Add(Me.PictureBox20)
        Me.Panel1.Controls.Add(Me.PictureBox21)
        Me.Panel1.Controls.Add(Me.PictureBox22)
        Me.Panel1.Controls.Add(Me.PictureBox18)
        Me.Panel1.Controls.Add(Me.PictureBox16)
        Me.Panel1.Controls.Add(Me.PictureBox17)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.PictureBox15)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.PictureBox11)
        Me.Panel1.Controls.Add(Me.PictureBox12)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Controls.Add(Me.PictureBox9)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(126, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(374, 137)
        Me.Panel1.TabIndex = 0
        '
        'selectedkey
        '
        Me.selectedkey.BackColor = System.Drawing.Color.DimGray
        Me.selectedkey.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selectedkey.Location = New System.Drawing.Point(18, 7)
        Me.selectedkey.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.selectedkey.Name = "selectedkey"
        Me.selectedkey.Size = New System.Drawing.Size(109, 109)
        Me.selectedkey.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selectedkey.TabIndex = 59
        Me.selectedkey.TabStop = False
        '
        'selectedcase
        '
        Me.selectedcase.BackColor = System.Drawing.Color.DimGray
        Me.selectedcase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.selectedcase.Location = New System.Drawing.Point(244, 7)
        Me.selectedcase.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.selectedcase.Name = "selectedcase"
        Me.selectedcase.Size = New System.Drawing.Size(109, 109)
        Me.selectedcase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.selectedcase.TabIndex = 58
        Me.selectedcase.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox56.Location = New System.Drawing.Point(611, 0)
        Me.PictureBox56.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox56.TabIndex = 57
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox57.Location = New System.Drawing.Point(740, 0)
        Me.PictureBox57.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox57.TabIndex = 56
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox58.Location = New System.Drawing.Point(868, 0)
        Me.PictureBox58.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox58.TabIndex = 55
        Me.PictureBox58.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox53.Location = New System.Drawing.Point(996, 0)
        Me.PictureBox53.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox53.TabIndex = 54
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox54.Location = New System.Drawing.Point(1125, 0)
        Me.PictureBox54.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox54.TabIndex = 53
        Me.PictureBox54.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox55.Location = New System.Drawing.Point(1254, 0)
        Me.PictureBox55.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox55.TabIndex = 52
        Me.PictureBox55.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox50.Location = New System.Drawing.Point(1382, 0)
        Me.PictureBox50.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox50.TabIndex = 51
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox51.Location = New System.Drawing.Point(1511, 0)
        Me.PictureBox51.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox51.TabIndex = 50
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox52.Location = New System.Drawing.Point(1640, 0)
        Me.PictureBox52.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox52.TabIndex = 49
        Me.PictureBox52.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox47.Location = New System.Drawing.Point(1768, 0)
        Me.PictureBox47.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox47.TabIndex = 48
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox48.Location = New System.Drawing.Point(1896, 0)
        Me.PictureBox48.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox48.TabIndex = 47
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox49.Location = New System.Drawing.Point(2025, 0)
        Me.PictureBox49.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox49.TabIndex = 46
        Me.PictureBox49.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox43.Location = New System.Drawing.Point(2539, 0)
        Me.PictureBox43.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox43.TabIndex = 45
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox44.Location = New System.Drawing.Point(2154, 0)
        Me.PictureBox44.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox44.TabIndex = 44
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox45.Location = New System.Drawing.Point(2282, 0)
        Me.PictureBox45.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox45.TabIndex = 43
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox46.Location = New System.Drawing.Point(2410, 0)
        Me.PictureBox46.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox46.TabIndex = 42
        Me.PictureBox46.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox39.Location = New System.Drawing.Point(3053, 0)
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox39.TabIndex = 41
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox40.Location = New System.Drawing.Point(2668, 0)
        Me.PictureBox40.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox40.TabIndex = 40
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox41.Location = New System.Drawing.Point(2796, 0)
        Me.PictureBox41.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox41.TabIndex = 39
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox42.Location = New System.Drawing.Point(2924, 0)
        Me.PictureBox42.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox42.TabIndex = 38
        Me.PictureBox42.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox35.Location = New System.Drawing.Point(3567, 0)
        Me.PictureBox35.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox35.TabIndex = 37
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox36.Location = New System.Drawing.Point(3182, 0)
        Me.PictureBox36.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox36.TabIndex = 36
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox37.Location = New System.Drawing.Point(3310, 0)
        Me.PictureBox37.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox37.TabIndex = 35
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox38.Location = New System.Drawing.Point(3438, 0)
        Me.PictureBox38.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox38.TabIndex = 34
        Me.PictureBox38.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox31.Location = New System.Drawing.Point(4081, 0)
        Me.PictureBox31.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox31.TabIndex = 33
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox32.Location = New System.Drawing.Point(3696, 0)
        Me.PictureBox32.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox32.TabIndex = 32
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox33.Location = New System.Drawing.Point(3824, 0)
        Me.PictureBox33.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox33.TabIndex = 31
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox34.Location = New System.Drawing.Point(3952, 0)
        Me.PictureBox34.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox34.TabIndex = 30
        Me.PictureBox34.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox27.Location = New System.Drawing.Point(4595, 0)
        Me.PictureBox27.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox27.TabIndex = 29
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox28.Location = New System.Drawing.Point(4210, 0)
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox28.TabIndex = 28
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox29.Location = New System.Drawing.Point(4338, 0)
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox29.TabIndex = 27
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox30.Location = New System.Drawing.Point(4466, 0)
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox30.TabIndex = 26
        Me.PictureBox30.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox23.Location = New System.Drawing.Point(5109, 0)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox23.TabIndex = 25
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox24.Location = New System.Drawing.Point(4724, 0)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox24.TabIndex = 24
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox25.Location = New System.Drawing.Point(4852, 0)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox25.TabIndex = 23
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox26.Location = New System.Drawing.Point(4980, 0)
        Me.PictureBox26.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox26.TabIndex = 22
        Me.PictureBox26.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Location = New System.Drawing.Point(7936, 0)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox19.TabIndex = 21
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Location = New System.Drawing.Point(7550, 0)
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox20.TabIndex = 20
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox21.Location = New System.Drawing.Point(7679, 0)
        Me.PictureBox21.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox21.TabIndex = 19
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox22.Location = New System.Drawing.Point(7808, 0)
        Me.PictureBox22.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox22.TabIndex = 18
        Me.PictureBox22.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Location = New System.Drawing.Point(7422, 0)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox18.TabIndex = 17
        Me.PictureBox18.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Location = New System.Drawing.Point(5238, 0)
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox16.TabIndex = 16
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Location = New System.Drawing.Point(5366, 0)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox17.TabIndex = 15
        Me.PictureBox17.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Location = New System.Drawing.Point(5494, 0)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox13.TabIndex = 14
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Location = New System.Drawing.Point(5623, 0)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox14.TabIndex = 13
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(5752, 0)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox15.TabIndex = 12
        Me.PictureBox15.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(5880, 0)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox10.TabIndex = 11
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Location = New System.Drawing.Point(6008, 0)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox11.TabIndex = 10
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Location = New System.Drawing.Point(6137, 0)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox12.TabIndex = 9
        Me.PictureBox12.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(6266, 0)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox7.TabIndex = 8
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Location = New System.Drawing.Point(6394, 0)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Location = New System.Drawing.Point(6522, 0)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox9.TabIndex = 6
        Me.PictureBox9.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(6651, 0)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(6780, 0)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(6908, 0)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(7036, 0)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(7165, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(7294, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.Color.Green
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(264, 161)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Use Key"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(309, 1)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(6, 122)
        Me.Panel3.TabIndex = 6
        Me.Panel3.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(89, 152)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(46, 30)
        Me.ListBox1.TabIndex = 64
        Me.ListBox1.Visible = False
        '
        'lootpanel
        '
        Me.lootpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.lootpanel.Controls.Add(Me.Label43)
        Me.lootpanel.Controls.Add(Me.whatigot)
        Me.lootpanel.Location = New System.Drawing.Point(0, 206)
        Me.lootpanel.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.lootpanel.Name = "lootpanel"
        Me.lootpanel.Size = New System.Drawing.Size(627, 346)
        Me.lootpanel.TabIndex = 7
        Me.lootpanel.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 13.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(219, 33)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(189, 25)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "You got a new item!"
        '
        'whatigot
        '
        Me.whatigot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.whatigot.Location = New System.Drawing.Point(219, 75)
        Me.whatigot.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.whatigot.Name = "whatigot"
        Me.whatigot.Size = New System.Drawing.Size(189, 174)
        Me.whatigot.TabIndex = 0
        Me.whatigot.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(126, 120)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(375, 22)
        Me.Panel2.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(4, 4)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Unlocking Container..."
        Me.Label3.Visible = False
        '
        'Button19
        '
        Me.Button19.AutoSize = True
        Me.Button19.BackColor = System.Drawing.Color.Green
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(264, 161)
        Me.Button19.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(100, 23)
        Me.Button19.TabIndex = 8
        Me.Button19.Text = "Try Again"
        Me.Button19.UseVisualStyleBackColor = False
        Me.Button19.Visible = False
        '
        'lootpreview
        '
        Me.lootpreview.AutoScroll = True
        Me.lootpreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.lootpreview.Controls.Add(Me.preview20)
        Me.lootpreview.Controls.Add(Me.preview16)
        Me.lootpreview.Controls.Add(Me.preview19)
        Me.lootpreview.Controls.Add(Me.preview12)
        Me.lootpreview.Controls.Add(Me.preview11)
        Me.lootpreview.Controls.Add(Me.preview18)
        Me.lootpreview.Controls.Add(Me.preview15)
        Me.lootpreview.Controls.Add(Me.preview10)
        Me.lootpreview.Controls.Add(Me.preview17)
        Me.lootpreview.Controls.Add(Me.preview9)
        Me.lootpreview.Controls.Add(Me.preview14)
        Me.lootpreview.Controls.Add(Me.preview8)
        Me.lootpreview.Controls.Add(Me.preview7)
        Me.lootpreview.Controls.Add(Me.preview13)
        Me.lootpreview.Controls.Add(Me.preview6)
        Me.lootpreview.Controls.Add(Me.preview5)
        Me.lootpreview.Controls.Add(Me.preview4)
        Me.lootpreview.Controls.Add(Me.preview3)
        Me.lootpreview.Controls.Add(Me.preview2)
        Me.lootpreview.Controls.Add(Me.preview1)
        Me.lootpreview.Location = New System.Drawing.Point(4, 206)
        Me.lootpreview.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.lootpreview.Name = "lootpreview"
        Me.lootpreview.Size = New System.Drawing.Size(620, 334)
        Me.lootpreview.TabIndex = 8
        Me.lootpreview.Visible = False
        '
        'preview20
        '
        Me.preview20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview20.Location = New System.Drawing.Point(462, 307)
        Me.preview20.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview20.Name = "preview20"
        Me.preview20.Size = New System.Drawing.Size(100, 100)
        Me.preview20.TabIndex = 19
        Me.preview20.TabStop = False
        '
        'preview16
        '
        Me.preview16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview16.Location = New System.Drawing.Point(46, 307)
        Me.preview16.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview16.Name = "preview16"
        Me.preview16.Size = New System.Drawing.Size(100, 100)
        Me.preview16.TabIndex = 15
        Me.preview16.TabStop = False
        '
        'preview19
        '
        Me.preview19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview19.Location = New System.Drawing.Point(358, 307)
        Me.preview19.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview19.Name = "preview19"
        Me.preview19.Size = New System.Drawing.Size(100, 100)
        Me.preview19.TabIndex = 18
        Me.preview19.TabStop = False
        '
        'preview12
        '
        Me.preview12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview12.Location = New System.Drawing.Point(150, 205)
        Me.preview12.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview12.Name = "preview12"
        Me.preview12.Size = New System.Drawing.Size(100, 100)
        Me.preview12.TabIndex = 11
        Me.preview12.TabStop = False
        '
        'preview11
        '
        Me.preview11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview11.Location = New System.Drawing.Point(46, 205)
        Me.preview11.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview11.Name = "preview11"
        Me.preview11.Size = New System.Drawing.Size(100, 100)
        Me.preview11.TabIndex = 10
        Me.preview11.TabStop = False
        '
        'preview18
        '
        Me.preview18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview18.Location = New System.Drawing.Point(254, 307)
        Me.preview18.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview18.Name = "preview18"
        Me.preview18.Size = New System.Drawing.Size(100, 100)
        Me.preview18.TabIndex = 17
        Me.preview18.TabStop = False
        '
        'preview15
        '
        Me.preview15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview15.Location = New System.Drawing.Point(462, 205)
        Me.preview15.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview15.Name = "preview15"
        Me.preview15.Size = New System.Drawing.Size(100, 100)
        Me.preview15.TabIndex = 14
        Me.preview15.TabStop = False
        '
        'preview10
        '
        Me.preview10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview10.Location = New System.Drawing.Point(462, 103)
        Me.preview10.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview10.Name = "preview10"
        Me.preview10.Size = New System.Drawing.Size(100, 100)
        Me.preview10.TabIndex = 9
        Me.preview10.TabStop = False
        '
        'preview17
        '
        Me.preview17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview17.Location = New System.Drawing.Point(150, 307)
        Me.preview17.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview17.Name = "preview17"
        Me.preview17.Size = New System.Drawing.Size(100, 100)
        Me.preview17.TabIndex = 16
        Me.preview17.TabStop = False
        '
        'preview9
        '
        Me.preview9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview9.Location = New System.Drawing.Point(358, 103)
        Me.preview9.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview9.Name = "preview9"
        Me.preview9.Size = New System.Drawing.Size(100, 100)
        Me.preview9.TabIndex = 8
        Me.preview9.TabStop = False
        '
        'preview14
        '
        Me.preview14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview14.Location = New System.Drawing.Point(358, 205)
        Me.preview14.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview14.Name = "preview14"
        Me.preview14.Size = New System.Drawing.Size(100, 100)
        Me.preview14.TabIndex = 13
        Me.preview14.TabStop = False
        '
        'preview8
        '
        Me.preview8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview8.Location = New System.Drawing.Point(254, 103)
        Me.preview8.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview8.Name = "preview8"
        Me.preview8.Size = New System.Drawing.Size(100, 100)
        Me.preview8.TabIndex = 7
        Me.preview8.TabStop = False
        '
        'preview7
        '
        Me.preview7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview7.Location = New System.Drawing.Point(150, 103)
        Me.preview7.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview7.Name = "preview7"
        Me.preview7.Size = New System.Drawing.Size(100, 100)
        Me.preview7.TabIndex = 6
        Me.preview7.TabStop = False
        '
        'preview13
        '
        Me.preview13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview13.Location = New System.Drawing.Point(254, 205)
        Me.preview13.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview13.Name = "preview13"
        Me.preview13.Size = New System.Drawing.Size(100, 100)
        Me.preview13.TabIndex = 12
        Me.preview13.TabStop = False
        '
        'preview6
        '
        Me.preview6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview6.Location = New System.Drawing.Point(46, 103)
        Me.preview6.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview6.Name = "preview6"
        Me.preview6.Size = New System.Drawing.Size(100, 100)
        Me.preview6.TabIndex = 5
        Me.preview6.TabStop = False
        '
        'preview5
        '
        Me.preview5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview5.Location = New System.Drawing.Point(462, 1)
        Me.preview5.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview5.Name = "preview5"
        Me.preview5.Size = New System.Drawing.Size(100, 100)
        Me.preview5.TabIndex = 4
        Me.preview5.TabStop = False
        '
        'preview4
        '
        Me.preview4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview4.Location = New System.Drawing.Point(358, 1)
        Me.preview4.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview4.Name = "preview4"
        Me.preview4.Size = New System.Drawing.Size(100, 100)
        Me.preview4.TabIndex = 3
        Me.preview4.TabStop = False
        '
        'preview3
        '
        Me.preview3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview3.Location = New System.Drawing.Point(254, 1)
        Me.preview3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview3.Name = "preview3"
        Me.preview3.Size = New System.Drawing.Size(100, 100)
        Me.preview3.TabIndex = 2
        Me.preview3.TabStop = False
        '
        'preview2
        '
        Me.preview2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview2.Location = New System.Drawing.Point(150, 1)
        Me.preview2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview2.Name = "preview2"
        Me.preview2.Size = New System.Drawing.Size(100, 100)
        Me.preview2.TabIndex = 1
        Me.preview2.TabStop = False
        '
        'preview1
        '
        Me.preview1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.preview1.Location = New System.Drawing.Point(46, 1)
        Me.preview1.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.preview1.Name = "preview1"
        Me.preview1.Size = New System.Drawing.Size(100, 100)
        Me.preview1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.preview1.TabIndex = 0
        Me.preview1.TabStop = False
        '
        'Button22
        '
        Me.Button22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button22.AutoSize = True
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(566, -3)
        Me.Button22.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(160, 36)
        Me.Button22.TabIndex = 75
        Me.Button22.Text = "TRADE CONTRACT"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(39, 152)
        Me.ListBox3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(46, 30)
        Me.ListBox3.TabIndex = 65
        Me.ListBox3.Visible = False
        '
        'PictureBox76
        '
        Me.PictureBox76.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox76.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox76.Location = New System.Drawing.Point(1052, 3)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(30, 31)
        Me.PictureBox76.TabIndex = 66
        Me.PictureBox76.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Label40)
        Me.Panel21.Controls.Add(Me.PictureBox80)
        Me.Panel21.Controls.Add(Me.Label45)
        Me.Panel21.Location = New System.Drawing.Point(3, 246)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(94, 117)
        Me.Panel21.TabIndex = 139
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(3, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 13)
        Me.Label40.TabIndex = 149
        Me.Label40.Text = "Quantity:"
        '
        'PictureBox80
        '
        Me.PictureBox80.BackgroundImage = My.Resources.Resources.chromacasestore
        Me.PictureBox80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox80.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox80.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox80.TabIndex = 134
        Me.PictureBox80.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox80, resources.GetString("PictureBox80.ToolTip"))
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(79, 3)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 13)
        Me.Label45.TabIndex = 137
        Me.Label45.Text = "0"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label49)
        Me.Panel16.Controls.Add(Me.PictureBox79)
        Me.Panel16.Controls.Add(Me.Label2)
        Me.Panel16.Location = New System.Drawing.Point(196, 492)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(94, 117)
        Me.Panel16.TabIndex = 147
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(3, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(53, 13)
        Me.Label49.TabIndex = 149
        Me.Label49.Text = "Quantity:"
        '
        'PictureBox79
        '
        Me.PictureBox79.BackgroundImage = My.Resources.Resources.chromekeystore
        Me.PictureBox79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox79.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox79.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox79.TabIndex = 139
        Me.PictureBox79.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(79, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 142
        Me.Label2.Text = "0"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label35)
        Me.Panel27.Controls.Add(Me.PictureBox60)
        Me.Panel27.Controls.Add(Me.Label6)
        Me.Panel27.Location = New System.Drawing.Point(293, 613)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(94, 117)
        Me.Panel27.TabIndex = 78
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(3, 3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 13)
        Me.Label35.TabIndex = 149
        Me.Label35.Text = "Quantity:"
        '
        'PictureBox60
        '
        Me.PictureBox60.BackgroundImage = My.Resources.Resources.gokey
        Me.PictureBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox60.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox60.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox60.TabIndex = 106
        Me.PictureBox60.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(79, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 124
        Me.Label6.Text = "0"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label46)
        Me.Panel17.Controls.Add(Me.PictureBox78)
        Me.Panel17.Controls.Add(Me.Label44)
        Me.Panel17.Location = New System.Drawing.Point(490, 492)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(94, 117)
        Me.Panel17.TabIndex = 78
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(3, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(53, 13)
        Me.Label46.TabIndex = 149
        Me.Label46.Text = "Quantity:"
        '
        'PictureBox78
        '
        Me.PictureBox78.BackgroundImage = My.Resources.Resources.vanguardkey
        Me.PictureBox78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox78.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox78.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox78.TabIndex = 139
        Me.PictureBox78.TabStop = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(78, 4)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(13, 13)
        Me.Label44.TabIndex = 142
        Me.Label44.Text = "0"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label42)
        Me.Panel18.Controls.Add(Me.PictureBox63)
        Me.Panel18.Controls.Add(Me.Label9)
        Me.Panel18.Location = New System.Drawing.Point(390, 492)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(94, 117)
        Me.Panel18.TabIndex = 78
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(3, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(53, 13)
        Me.Label42.TabIndex = 149
        Me.Label42.Text = "Quantity:"
        '
        'PictureBox63
        '
        Me.PictureBox63.BackgroundImage = My.Resources.Resources.winteroffensivekey
        Me.PictureBox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox63.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox63.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox63.TabIndex = 110
        Me.PictureBox63.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(79, 4)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 127
        Me.Label9.Text = "0"
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label33)
        Me.Panel20.Controls.Add(Me.PictureBox62)
        Me.Panel20.Controls.Add(Me.Label8)
        Me.Panel20.Location = New System.Drawing.Point(293, 492)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(94, 117)
        Me.Panel20.TabIndex = 78
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(4, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 13)
        Me.Label33.TabIndex = 149
        Me.Label33.Text = "Quantity:"
        '
        'PictureBox62
        '
        Me.PictureBox62.BackgroundImage = My.Resources.Resources.phoenixkey
        Me.PictureBox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox62.Location = New System.Drawing.Point(4, 17)
        Me.PictureBox62.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox62.TabIndex = 109
        Me.PictureBox62.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(79, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 126
        Me.Label8.Text = "0"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label26)
        Me.Panel11.Controls.Add(Me.PictureBox70)
        Me.Panel11.Controls.Add(Me.Label15)
        Me.Panel11.Location = New System.Drawing.Point(491, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(94, 117)
        Me.Panel11.TabIndex = 78
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(3, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(53, 13)
        Me.Label26.TabIndex = 149
        Me.Label26.Text = "Quantity:"
        '
        'PictureBox70
        '
        Me.PictureBox70.BackgroundImage = My.Resources.Resources.gocase3
        Me.PictureBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox70.Location = New System.Drawing.Point(2, 17)
        Me.PictureBox70.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox70.TabIndex = 43
        Me.PictureBox70.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox70, resources.GetString("PictureBox70.ToolTip"))
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(79, 4)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "0"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label34)
        Me.Panel19.Controls.Add(Me.PictureBox61)
        Me.Panel19.Controls.Add(Me.Label7)
        Me.Panel19.Location = New System.Drawing.Point(3, 613)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(94, 117)
        Me.Panel19.TabIndex = 78
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(4, 3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 13)
        Me.Label34.TabIndex = 149
        Me.Label34.Text = "Quantity:"
        '
        'PictureBox61
        '
        Me.PictureBox61.BackgroundImage = My.Resources.Resources.huntsmankey
        Me.PictureBox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox61.Location = New System.Drawing.Point(4, 17)
        Me.PictureBox61.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox61.TabIndex = 108
        Me.PictureBox61.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(79, 3)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 125
        Me.Label7.Text = "0"
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Label36)
        Me.Panel22.Controls.Add(Me.PictureBox59)
        Me.Panel22.Controls.Add(Me.Label5)
        Me.Panel22.Location = New System.Drawing.Point(196, 613)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(94, 117)
        Me.Panel22.TabIndex = 78
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(4, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 13)
        Me.Label36.TabIndex = 149
        Me.Label36.Text = "Quantity:"
        '
        'PictureBox59
        '
        Me.PictureBox59.BackgroundImage = My.Resources.Resources.breakoutkey
        Me.PictureBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox59.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox59.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox59.TabIndex = 105
        Me.PictureBox59.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(79, 2)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 123
        Me.Label5.Text = "0"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Label37)
        Me.Panel23.Controls.Add(Me.PictureBox64)
        Me.Panel23.Controls.Add(Me.Label4)
        Me.Panel23.Location = New System.Drawing.Point(100, 613)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(94, 117)
        Me.Panel23.TabIndex = 78
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(3, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 13)
        Me.Label37.TabIndex = 149
        Me.Label37.Text = "Quantity:"
        '
        'PictureBox64
        '
        Me.PictureBox64.BackgroundImage = My.Resources.Resources.esportskey
        Me.PictureBox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox64.Location = New System.Drawing.Point(2, 17)
        Me.PictureBox64.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox64.TabIndex = 104
        Me.PictureBox64.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(78, 3)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "0"
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.Label32)
        Me.Panel26.Controls.Add(Me.PictureBox77)
        Me.Panel26.Controls.Add(Me.vanguardcaseamount)
        Me.Panel26.Location = New System.Drawing.Point(490, 123)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(94, 117)
        Me.Panel26.TabIndex = 78
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(4, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 13)
        Me.Label32.TabIndex = 149
        Me.Label32.Text = "Quantity:"
        '
        'PictureBox77
        '
        Me.PictureBox77.BackgroundImage = My.Resources.Resources.vanguardcase
        Me.PictureBox77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox77.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox77.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox77.TabIndex = 134
        Me.PictureBox77.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox77, resources.GetString("PictureBox77.ToolTip"))
        '
        'vanguardcaseamount
        '
        Me.vanguardcaseamount.AutoSize = True
        Me.vanguardcaseamount.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vanguardcaseamount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vanguardcaseamount.Location = New System.Drawing.Point(79, 3)
        Me.vanguardcaseamount.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.vanguardcaseamount.Name = "vanguardcaseamount"
        Me.vanguardcaseamount.Size = New System.Drawing.Size(13, 13)
        Me.vanguardcaseamount.TabIndex = 137
        Me.vanguardcaseamount.Text = "0"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label23)
        Me.Panel9.Controls.Add(Me.PictureBox67)
        Me.Panel9.Controls.Add(Me.Label12)
        Me.Panel9.Location = New System.Drawing.Point(196, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(94, 117)
        Me.Panel9.TabIndex = 146
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(3, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 13)
        Me.Label23.TabIndex = 149
        Me.Label23.Text = "Quantity:"
        '
        'PictureBox67
        '
        Me.PictureBox67.BackgroundImage = My.Resources.Resources.esports2014
        Me.PictureBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox67.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox67.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox67.TabIndex = 31
        Me.PictureBox67.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox67, resources.GetString("PictureBox67.ToolTip"))
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(79, 4)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "0"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label31)
        Me.Panel24.Controls.Add(Me.PictureBox74)
        Me.Panel24.Controls.Add(Me.Label20)
        Me.Panel24.Location = New System.Drawing.Point(390, 123)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(94, 117)
        Me.Panel24.TabIndex = 78
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(1, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 13)
        Me.Label31.TabIndex = 149
        Me.Label31.Text = "Quantity:"
        '
        'PictureBox74
        '
        Me.PictureBox74.BackgroundImage = My.Resources.Resources.bravocase
        Me.PictureBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox74.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox74.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox74.TabIndex = 93
        Me.PictureBox74.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox74, resources.GetString("PictureBox74.ToolTip"))
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(79, 3)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 100
        Me.Label20.Text = "0"
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label30)
        Me.Panel25.Controls.Add(Me.PictureBox75)
        Me.Panel25.Controls.Add(Me.Label19)
        Me.Panel25.Location = New System.Drawing.Point(293, 123)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(94, 117)
        Me.Panel25.TabIndex = 78
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(3, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 13)
        Me.Label30.TabIndex = 149
        Me.Label30.Text = "Quantity:"
        '
        'PictureBox75
        '
        Me.PictureBox75.BackgroundImage = My.Resources.Resources.breakoutcase
        Me.PictureBox75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox75.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox75.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox75.TabIndex = 97
        Me.PictureBox75.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox75, resources.GetString("PictureBox75.ToolTip"))
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(79, 3)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 103
        Me.Label19.Text = "0"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label25)
        Me.Panel12.Controls.Add(Me.PictureBox69)
        Me.Panel12.Controls.Add(Me.Label14)
        Me.Panel12.Location = New System.Drawing.Point(390, 2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(94, 117)
        Me.Panel12.TabIndex = 78
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(3, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 13)
        Me.Label25.TabIndex = 149
        Me.Label25.Text = "Quantity:"
        '
        'PictureBox69
        '
        Me.PictureBox69.BackgroundImage = My.Resources.Resources.gocase2
        Me.PictureBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox69.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox69.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox69.TabIndex = 39
        Me.PictureBox69.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox69, resources.GetString("PictureBox69.ToolTip"))
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(83, 4)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "0"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.PictureBox65)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Location = New System.Drawing.Point(3, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(94, 117)
        Me.Panel6.TabIndex = 144
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(3, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 13)
        Me.Label21.TabIndex = 148
        Me.Label21.Text = "Quantity:"
        '
        'PictureBox65
        '
        Me.PictureBox65.BackgroundImage = My.Resources.Resources.esports2013
        Me.PictureBox65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox65.Location = New System.Drawing.Point(4, 18)
        Me.PictureBox65.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox65.TabIndex = 23
        Me.PictureBox65.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox65, resources.GetString("PictureBox65.ToolTip"))
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(78, 4)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "0"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label24)
        Me.Panel10.Controls.Add(Me.PictureBox68)
        Me.Panel10.Controls.Add(Me.Label13)
        Me.Panel10.Location = New System.Drawing.Point(293, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(94, 117)
        Me.Panel10.TabIndex = 77
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(3, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 13)
        Me.Label24.TabIndex = 149
        Me.Label24.Text = "Quantity:"
        '
        'PictureBox68
        '
        Me.PictureBox68.BackgroundImage = My.Resources.Resources.gocase1
        Me.PictureBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox68.Location = New System.Drawing.Point(4, 17)
        Me.PictureBox68.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox68.TabIndex = 35
        Me.PictureBox68.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox68, resources.GetString("PictureBox68.ToolTip"))
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(79, 4)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "0"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label22)
        Me.Panel8.Controls.Add(Me.PictureBox66)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Location = New System.Drawing.Point(99, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(94, 117)
        Me.Panel8.TabIndex = 145
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(4, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 13)
        Me.Label22.TabIndex = 149
        Me.Label22.Text = "Quantity:"
        '
        'PictureBox66
        '
        Me.PictureBox66.BackgroundImage = My.Resources.Resources.esportswinter
        Me.PictureBox66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox66.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox66.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox66.TabIndex = 27
        Me.PictureBox66.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox66, resources.GetString("PictureBox66.ToolTip"))
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(79, 4)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "0"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label29)
        Me.Panel15.Controls.Add(Me.PictureBox73)
        Me.Panel15.Controls.Add(Me.Label18)
        Me.Panel15.Location = New System.Drawing.Point(196, 123)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(94, 117)
        Me.Panel15.TabIndex = 78
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(3, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 13)
        Me.Label29.TabIndex = 149
        Me.Label29.Text = "Quantity:"
        '
        'PictureBox73
        '
        Me.PictureBox73.BackgroundImage = My.Resources.Resources.winteroffensive
        Me.PictureBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox73.Location = New System.Drawing.Point(2, 17)
        Me.PictureBox73.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox73.TabIndex = 86
        Me.PictureBox73.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox73, resources.GetString("PictureBox73.ToolTip"))
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(79, 3)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 89
        Me.Label18.Text = "0"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label28)
        Me.Panel14.Controls.Add(Me.PictureBox72)
        Me.Panel14.Controls.Add(Me.Label17)
        Me.Panel14.Location = New System.Drawing.Point(99, 123)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(94, 117)
        Me.Panel14.TabIndex = 78
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(3, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 13)
        Me.Label28.TabIndex = 149
        Me.Label28.Text = "Quantity:"
        '
        'PictureBox72
        '
        Me.PictureBox72.BackgroundImage = My.Resources.Resources.phoenixcase
        Me.PictureBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox72.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox72.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox72.TabIndex = 82
        Me.PictureBox72.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox72, resources.GetString("PictureBox72.ToolTip"))
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(79, 3)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 85
        Me.Label17.Text = "0"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label27)
        Me.Panel13.Controls.Add(Me.PictureBox71)
        Me.Panel13.Controls.Add(Me.Label16)
        Me.Panel13.Location = New System.Drawing.Point(3, 123)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(94, 117)
        Me.Panel13.TabIndex = 77
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(3, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 13)
        Me.Label27.TabIndex = 149
        Me.Label27.Text = "Quantity:"
        '
        'PictureBox71
        '
        Me.PictureBox71.BackgroundImage = My.Resources.Resources.huntsmancase
        Me.PictureBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox71.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox71.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox71.TabIndex = 78
        Me.PictureBox71.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox71, resources.GetString("PictureBox71.ToolTip"))
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(78, 3)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "0"
        '
        'Button24
        '
        Me.Button24.AutoSize = True
        Me.Button24.BackColor = System.Drawing.Color.Green
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(25, 121)
        Me.Button24.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(92, 23)
        Me.Button24.TabIndex = 76
        Me.Button24.Text = "Debug points"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'avatar
        '
        Me.avatar.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.avatar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.avatar.Location = New System.Drawing.Point(195, 99)
        Me.avatar.Name = "avatar"
        Me.avatar.Size = New System.Drawing.Size(44, 43)
        Me.avatar.TabIndex = 77
        Me.avatar.TabStop = False
        '
        'username
        '
        Me.username.AutoSize = True
        Me.username.BackColor = System.Drawing.Color.Transparent
        Me.username.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.username.ForeColor = System.Drawing.Color.White
        Me.username.Location = New System.Drawing.Point(239, 101)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(107, 21)
        Me.username.TabIndex = 78
        Me.username.Text = "#USERNAME"
        '
        'Button25
        '
        Me.Button25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button25.AutoSize = True
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(884, -4)
        Me.Button25.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(163, 38)
        Me.Button25.TabIndex = 79
        Me.Button25.Text = "OPTIONS"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        '
        'PictureBox84
        '
        Me.PictureBox84.BackgroundImage = My.Resources.Resources.chroma2caseinv1
        Me.PictureBox84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox84.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox84.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox84.TabIndex = 134
        Me.PictureBox84.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox84, resources.GetString("PictureBox84.ToolTip"))
        '
        'PictureBox85
        '
        Me.PictureBox85.BackgroundImage = My.Resources.Resources.falchioncaseinv
        Me.PictureBox85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox85.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox85.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox85.TabIndex = 134
        Me.PictureBox85.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox85, resources.GetString("PictureBox85.ToolTip"))
        '
        'PictureBox82
        '
        Me.PictureBox82.BackgroundImage = My.Resources.Resources.shadowcase
        Me.PictureBox82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox82.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox82.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox82.TabIndex = 134
        Me.PictureBox82.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox82, resources.GetString("PictureBox82.ToolTip"))
        '
        'PictureBox89
        '
        Me.PictureBox89.BackgroundImage = My.Resources.Resources.cache
        Me.PictureBox89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox89.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox89.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox89.TabIndex = 134
        Me.PictureBox89.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox89, resources.GetString("PictureBox89.ToolTip"))
        '
        'PictureBox90
        '
        Me.PictureBox90.BackgroundImage = My.Resources.Resources.cobblestone
        Me.PictureBox90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox90.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox90.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox90.TabIndex = 134
        Me.PictureBox90.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox90, resources.GetString("PictureBox90.ToolTip"))
        '
        'PictureBox91
        '
        Me.PictureBox91.BackgroundImage = My.Resources.Resources.dust2
        Me.PictureBox91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox91.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox91.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox91.TabIndex = 134
        Me.PictureBox91.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox91, resources.GetString("PictureBox91.ToolTip"))
        '
        'PictureBox92
        '
        Me.PictureBox92.BackgroundImage = My.Resources.Resources.inferno
        Me.PictureBox92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox92.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox92.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox92.TabIndex = 134
        Me.PictureBox92.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox92, "Contains one of the following:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MAG-7 | Sand Dune" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nova | Walnut" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P250 | G" & _
        "unsmoke" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M4A4 | Tornado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dual Berettas | Anodized Navy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tec-9 | Brass")
        '
        'PictureBox93
        '
        Me.PictureBox93.BackgroundImage = My.Resources.Resources.mirage
        Me.PictureBox93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox93.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox93.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox93.TabIndex = 134
        Me.PictureBox93.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox93, resources.GetString("PictureBox93.ToolTip"))
        '
        'PictureBox94
        '
        Me.PictureBox94.BackgroundImage = My.Resources.Resources.overpass
        Me.PictureBox94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox94.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox94.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox94.TabIndex = 134
        Me.PictureBox94.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox94, resources.GetString("PictureBox94.ToolTip"))
        '
        'PictureBox95
        '
        Me.PictureBox95.BackgroundImage = My.Resources.Resources.train
        Me.PictureBox95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox95.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox95.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox95.TabIndex = 134
        Me.PictureBox95.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox95, resources.GetString("PictureBox95.ToolTip"))
        '
        'PictureBox81
        '
        Me.PictureBox81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox81.Image = My.Resources.Resources.support
        Me.PictureBox81.Location = New System.Drawing.Point(189, 488)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(262, 173)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox81.TabIndex = 81
        Me.PictureBox81.TabStop = False
        '
        'cheevobox
        '
        Me.cheevobox.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cheevobox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cheevobox.Controls.Add(Me.ProgressBar1)
        Me.cheevobox.Controls.Add(Me.cheevopic)
        Me.cheevobox.Controls.Add(Me.cheevotitle)
        Me.cheevobox.Controls.Add(Me.Label47)
        Me.cheevobox.Location = New System.Drawing.Point(1081, 582)
        Me.cheevobox.Name = "cheevobox"
        Me.cheevobox.Size = New System.Drawing.Size(205, 79)
        Me.cheevobox.TabIndex = 82
        Me.cheevobox.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 23)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(25, 13)
        Me.ProgressBar1.TabIndex = 3
        Me.ProgressBar1.Visible = False
        '
        'cheevopic
        '
        Me.cheevopic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cheevopic.Location = New System.Drawing.Point(3, 5)
        Me.cheevopic.Name = "cheevopic"
        Me.cheevopic.Size = New System.Drawing.Size(59, 62)
        Me.cheevopic.TabIndex = 2
        Me.cheevopic.TabStop = False
        '
        'cheevotitle
        '
        Me.cheevotitle.AutoSize = True
        Me.cheevotitle.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheevotitle.ForeColor = System.Drawing.Color.White
        Me.cheevotitle.Location = New System.Drawing.Point(91, 35)
        Me.cheevotitle.Name = "cheevotitle"
        Me.cheevotitle.Size = New System.Drawing.Size(88, 13)
        Me.cheevotitle.TabIndex = 1
        Me.cheevotitle.Text = "#ACHIEVEMENT"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(68, 5)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(126, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Achievement Unlocked!"
        '
        'inventorypanel
        '
        Me.inventorypanel.AutoScroll = True
        Me.inventorypanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.inventorypanel.Location = New System.Drawing.Point(473, 175)
        Me.inventorypanel.Name = "inventorypanel"
        Me.inventorypanel.Size = New System.Drawing.Size(627, 457)
        Me.inventorypanel.TabIndex = 83
        Me.inventorypanel.Visible = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox83.Location = New System.Drawing.Point(903, 101)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(73, 20)
        Me.PictureBox83.TabIndex = 84
        Me.PictureBox83.TabStop = False
        '
        'caseandkeypanel
        '
        Me.caseandkeypanel.AutoScroll = True
        Me.caseandkeypanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.caseandkeypanel.Controls.Add(Me.Panel39)
        Me.caseandkeypanel.Controls.Add(Me.Panel38)
        Me.caseandkeypanel.Controls.Add(Me.Panel37)
        Me.caseandkeypanel.Controls.Add(Me.Panel36)
        Me.caseandkeypanel.Controls.Add(Me.Panel35)
        Me.caseandkeypanel.Controls.Add(Me.Panel34)
        Me.caseandkeypanel.Controls.Add(Me.Panel33)
        Me.caseandkeypanel.Controls.Add(Me.Panel32)
        Me.caseandkeypanel.Controls.Add(Me.Panel7)
        Me.caseandkeypanel.Controls.Add(Me.Panel31)
        Me.caseandkeypanel.Controls.Add(Me.Panel30)
        Me.caseandkeypanel.Controls.Add(Me.Panel29)
        Me.caseandkeypanel.Controls.Add(Me.Panel28)
        Me.caseandkeypanel.Controls.Add(Me.Panel16)
        Me.caseandkeypanel.Controls.Add(Me.Panel21)
        Me.caseandkeypanel.Controls.Add(Me.Panel17)
        Me.caseandkeypanel.Controls.Add(Me.Panel13)
        Me.caseandkeypanel.Controls.Add(Me.Panel18)
        Me.caseandkeypanel.Controls.Add(Me.Panel27)
        Me.caseandkeypanel.Controls.Add(Me.Panel20)
        Me.caseandkeypanel.Controls.Add(Me.Panel14)
        Me.caseandkeypanel.Controls.Add(Me.Panel15)
        Me.caseandkeypanel.Controls.Add(Me.Panel8)
        Me.caseandkeypanel.Controls.Add(Me.Panel10)
        Me.caseandkeypanel.Controls.Add(Me.Panel19)
        Me.caseandkeypanel.Controls.Add(Me.Panel6)
        Me.caseandkeypanel.Controls.Add(Me.Panel22)
        Me.caseandkeypanel.Controls.Add(Me.Panel11)
        Me.caseandkeypanel.Controls.Add(Me.Panel23)
        Me.caseandkeypanel.Controls.Add(Me.Panel12)
        Me.caseandkeypanel.Controls.Add(Me.Panel25)
        Me.caseandkeypanel.Controls.Add(Me.Panel24)
        Me.caseandkeypanel.Controls.Add(Me.Panel9)
        Me.caseandkeypanel.Controls.Add(Me.Panel26)
        Me.caseandkeypanel.Location = New System.Drawing.Point(473, 175)
        Me.caseandkeypanel.Name = "caseandkeypanel"
        Me.caseandkeypanel.Size = New System.Drawing.Size(627, 457)
        Me.caseandkeypanel.TabIndex = 84
        Me.caseandkeypanel.Visible = False
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.Label72)
        Me.Panel39.Controls.Add(Me.PictureBox96)
        Me.Panel39.Controls.Add(Me.Label73)
        Me.Panel39.Location = New System.Drawing.Point(490, 369)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(94, 117)
        Me.Panel39.TabIndex = 158
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(3, 3)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(53, 13)
        Me.Label72.TabIndex = 149
        Me.Label72.Text = "Quantity:"
        '
        'PictureBox96
        '
        Me.PictureBox96.BackgroundImage = My.Resources.Resources.shadowkey
        Me.PictureBox96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox96.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox96.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox96.TabIndex = 106
        Me.PictureBox96.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(79, 2)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(13, 13)
        Me.Label73.TabIndex = 124
        Me.Label73.Text = "0"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.Label70)
        Me.Panel38.Controls.Add(Me.PictureBox95)
        Me.Panel38.Controls.Add(Me.Label71)
        Me.Panel38.Location = New System.Drawing.Point(390, 369)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(94, 117)
        Me.Panel38.TabIndex = 157
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(3, 2)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(53, 13)
        Me.Label70.TabIndex = 149
        Me.Label70.Text = "Quantity:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(79, 3)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(13, 13)
        Me.Label71.TabIndex = 137
        Me.Label71.Text = "0"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Label68)
        Me.Panel37.Controls.Add(Me.PictureBox94)
        Me.Panel37.Controls.Add(Me.Label69)
        Me.Panel37.Location = New System.Drawing.Point(293, 369)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(94, 117)
        Me.Panel37.TabIndex = 156
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(3, 2)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(53, 13)
        Me.Label68.TabIndex = 149
        Me.Label68.Text = "Quantity:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(79, 3)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(13, 13)
        Me.Label69.TabIndex = 137
        Me.Label69.Text = "0"
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.Label66)
        Me.Panel36.Controls.Add(Me.PictureBox93)
        Me.Panel36.Controls.Add(Me.Label67)
        Me.Panel36.Location = New System.Drawing.Point(196, 369)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(94, 117)
        Me.Panel36.TabIndex = 155
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(3, 2)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(53, 13)
        Me.Label66.TabIndex = 149
        Me.Label66.Text = "Quantity:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(79, 3)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(13, 13)
        Me.Label67.TabIndex = 137
        Me.Label67.Text = "0"
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Label64)
        Me.Panel35.Controls.Add(Me.PictureBox92)
        Me.Panel35.Controls.Add(Me.Label65)
        Me.Panel35.Location = New System.Drawing.Point(100, 369)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(94, 117)
        Me.Panel35.TabIndex = 154
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(3, 2)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(53, 13)
        Me.Label64.TabIndex = 149
        Me.Label64.Text = "Quantity:"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(79, 3)
        Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 13)
        Me.Label65.TabIndex = 137
        Me.Label65.Text = "0"
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Label62)
        Me.Panel34.Controls.Add(Me.PictureBox91)
        Me.Panel34.Controls.Add(Me.Label63)
        Me.Panel34.Location = New System.Drawing.Point(3, 369)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(94, 117)
        Me.Panel34.TabIndex = 153
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(3, 2)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 13)
        Me.Label62.TabIndex = 149
        Me.Label62.Text = "Quantity:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(79, 3)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(13, 13)
        Me.Label63.TabIndex = 137
        Me.Label63.Text = "0"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.Label60)
        Me.Panel33.Controls.Add(Me.PictureBox90)
        Me.Panel33.Controls.Add(Me.Label61)
        Me.Panel33.Location = New System.Drawing.Point(490, 246)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(94, 117)
        Me.Panel33.TabIndex = 152
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(3, 2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(53, 13)
        Me.Label60.TabIndex = 149
        Me.Label60.Text = "Quantity:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(79, 3)
        Me.Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(13, 13)
        Me.Label61.TabIndex = 137
        Me.Label61.Text = "0"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label58)
        Me.Panel32.Controls.Add(Me.PictureBox89)
        Me.Panel32.Controls.Add(Me.Label59)
        Me.Panel32.Location = New System.Drawing.Point(390, 245)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(94, 117)
        Me.Panel32.TabIndex = 151
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(3, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(53, 13)
        Me.Label58.TabIndex = 149
        Me.Label58.Text = "Quantity:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(79, 3)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 13)
        Me.Label59.TabIndex = 137
        Me.Label59.Text = "0"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label39)
        Me.Panel7.Controls.Add(Me.PictureBox82)
        Me.Panel7.Controls.Add(Me.Label48)
        Me.Panel7.Location = New System.Drawing.Point(293, 246)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(94, 117)
        Me.Panel7.TabIndex = 150
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(3, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 13)
        Me.Label39.TabIndex = 149
        Me.Label39.Text = "Quantity:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(79, 3)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 137
        Me.Label48.Text = "0"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Label56)
        Me.Panel31.Controls.Add(Me.PictureBox87)
        Me.Panel31.Controls.Add(Me.Label57)
        Me.Panel31.Location = New System.Drawing.Point(3, 492)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(94, 117)
        Me.Panel31.TabIndex = 151
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(3, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(53, 13)
        Me.Label56.TabIndex = 149
        Me.Label56.Text = "Quantity:"
        '
        'PictureBox87
        '
        Me.PictureBox87.BackgroundImage = My.Resources.Resources.falchionkeyinv
        Me.PictureBox87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox87.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox87.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox87.TabIndex = 106
        Me.PictureBox87.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(79, 2)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 124
        Me.Label57.Text = "0"
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.Label54)
        Me.Panel30.Controls.Add(Me.PictureBox86)
        Me.Panel30.Controls.Add(Me.Label55)
        Me.Panel30.Location = New System.Drawing.Point(100, 492)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(94, 117)
        Me.Panel30.TabIndex = 150
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(3, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(53, 13)
        Me.Label54.TabIndex = 149
        Me.Label54.Text = "Quantity:"
        '
        'PictureBox86
        '
        Me.PictureBox86.BackgroundImage = My.Resources.Resources.chroma2keyinv
        Me.PictureBox86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox86.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox86.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(90, 99)
        Me.PictureBox86.TabIndex = 106
        Me.PictureBox86.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(79, 2)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 124
        Me.Label55.Text = "0"
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.Label52)
        Me.Panel29.Controls.Add(Me.PictureBox85)
        Me.Panel29.Controls.Add(Me.Label53)
        Me.Panel29.Location = New System.Drawing.Point(196, 246)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(94, 117)
        Me.Panel29.TabIndex = 149
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(3, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(53, 13)
        Me.Label52.TabIndex = 149
        Me.Label52.Text = "Quantity:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(79, 3)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 13)
        Me.Label53.TabIndex = 137
        Me.Label53.Text = "0"
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label50)
        Me.Panel28.Controls.Add(Me.PictureBox84)
        Me.Panel28.Controls.Add(Me.Label51)
        Me.Panel28.Location = New System.Drawing.Point(100, 246)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(94, 117)
        Me.Panel28.TabIndex = 148
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(3, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(53, 13)
        Me.Label50.TabIndex = 149
        Me.Label50.Text = "Quantity:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(79, 3)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(13, 13)
        Me.Label51.TabIndex = 137
        Me.Label51.Text = "0"
        '
        'unlockingpanel
        '
        Me.unlockingpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.unlockingpanel.Controls.Add(Me.lootpanel)
        Me.unlockingpanel.Controls.Add(Me.lootpreview)
        Me.unlockingpanel.Controls.Add(Me.Panel3)
        Me.unlockingpanel.Controls.Add(Me.Panel2)
        Me.unlockingpanel.Controls.Add(Me.Panel1)
        Me.unlockingpanel.Controls.Add(Me.Button19)
        Me.unlockingpanel.Controls.Add(Me.Button1)
        Me.unlockingpanel.Location = New System.Drawing.Point(473, 117)
        Me.unlockingpanel.Name = "unlockingpanel"
        Me.unlockingpanel.Size = New System.Drawing.Size(627, 551)
        Me.unlockingpanel.TabIndex = 152
        Me.unlockingpanel.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(407, 0)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 33)
        Me.Button2.TabIndex = 153
        Me.Button2.Text = "INVENTORY"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox88
        '
        Me.PictureBox88.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox88.Location = New System.Drawing.Point(674, 98)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(114, 20)
        Me.PictureBox88.TabIndex = 154
        Me.PictureBox88.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(476, 125)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 17)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "Filter by:"
        '
        'debugchance
        '
        Me.debugchance.Location = New System.Drawing.Point(17, 63)
        Me.debugchance.Name = "debugchance"
        Me.debugchance.Size = New System.Drawing.Size(100, 20)
        Me.debugchance.TabIndex = 156
        '
        'debugbutton
        '
        Me.debugbutton.Location = New System.Drawing.Point(42, 89)
        Me.debugbutton.Name = "debugbutton"
        Me.debugbutton.Size = New System.Drawing.Size(75, 23)
        Me.debugbutton.TabIndex = 157
        Me.debugbutton.Text = "DEBUG"
        Me.debugbutton.UseVisualStyleBackColor = True
        '
        'cheevotimer
        '
        Me.cheevotimer.Enabled = True
        '
        'cheevoboxtimer
        '
        Me.cheevoboxtimer.Interval = 500
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button3.AutoSize = True
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(724, -3)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(161, 36)
        Me.Button3.TabIndex = 159
        Me.Button3.Text = "ACHIEVEMENTS"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(0, 34)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(200, 10)
        Me.ProgressBar2.TabIndex = 160
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.ranklabel)
        Me.Panel4.Controls.Add(Me.ranktitle)
        Me.Panel4.Controls.Add(Me.ProgressBar2)
        Me.Panel4.Location = New System.Drawing.Point(243, 124)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(207, 48)
        Me.Panel4.TabIndex = 161
        '
        'ranklabel
        '
        Me.ranklabel.AutoSize = True
        Me.ranklabel.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ranklabel.ForeColor = System.Drawing.Color.White
        Me.ranklabel.Location = New System.Drawing.Point(85, 18)
        Me.ranklabel.Name = "ranklabel"
        Me.ranklabel.Size = New System.Drawing.Size(36, 13)
        Me.ranklabel.TabIndex = 162
        Me.ranklabel.Text = "#rank"
        '
        'ranktitle
        '
        Me.ranktitle.AutoSize = True
        Me.ranktitle.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ranktitle.ForeColor = System.Drawing.Color.White
        Me.ranktitle.Location = New System.Drawing.Point(-3, 18)
        Me.ranktitle.Name = "ranktitle"
        Me.ranktitle.Size = New System.Drawing.Size(70, 13)
        Me.ranktitle.TabIndex = 161
        Me.ranktitle.Text = "Private Rank"
        '
        'xptimer
        '
        Me.xptimer.Enabled = True
        Me.xptimer.Interval = 200
        '
        'rankicon
        '
        Me.rankicon.BackColor = System.Drawing.Color.Transparent
        Me.rankicon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rankicon.Location = New System.Drawing.Point(198, 142)
        Me.rankicon.Name = "rankicon"
        Me.rankicon.Size = New System.Drawing.Size(36, 30)
        Me.rankicon.TabIndex = 162
        Me.rankicon.TabStop = False
        '
        'paychecktimer
        '
        Me.paychecktimer.Enabled = True
        Me.paychecktimer.Interval = 1000
        '
        'authorizepanel
        '
        Me.authorizepanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.authorizepanel.Controls.Add(Me.Button4)
        Me.authorizepanel.Controls.Add(Me.authorize)
        Me.authorizepanel.Controls.Add(Me.TextBox1)
        Me.authorizepanel.Controls.Add(Me.Label38)
        Me.authorizepanel.Location = New System.Drawing.Point(12, 12)
        Me.authorizepanel.Name = "authorizepanel"
        Me.authorizepanel.Size = New System.Drawing.Size(200, 81)
        Me.authorizepanel.TabIndex = 163
        Me.authorizepanel.Visible = False
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.Location = New System.Drawing.Point(165, 55)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 23)
        Me.Button4.TabIndex = 164
        Me.Button4.Text = "OK"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'authorize
        '
        Me.authorize.AutoSize = True
        Me.authorize.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.authorize.ForeColor = System.Drawing.Color.Green
        Me.authorize.Location = New System.Drawing.Point(80, 21)
        Me.authorize.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.authorize.Name = "authorize"
        Me.authorize.Size = New System.Drawing.Size(40, 17)
        Me.authorize.TabIndex = 165
        Me.authorize.Text = "####"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(61, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(78, 22)
        Me.TextBox1.TabIndex = 164
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(8, 8)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(184, 13)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Authorize Bitcoin transfer of: $100"
        '
        'second
        '
        Me.second.AutoSize = True
        Me.second.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.second.ForeColor = System.Drawing.Color.White
        Me.second.Location = New System.Drawing.Point(129, 6)
        Me.second.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.second.Name = "second"
        Me.second.Size = New System.Drawing.Size(21, 15)
        Me.second.TabIndex = 166
        Me.second.Text = "00"
        '
        'minute
        '
        Me.minute.AutoSize = True
        Me.minute.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minute.ForeColor = System.Drawing.Color.White
        Me.minute.Location = New System.Drawing.Point(94, 6)
        Me.minute.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.minute.Name = "minute"
        Me.minute.Size = New System.Drawing.Size(14, 15)
        Me.minute.TabIndex = 165
        Me.minute.Text = "1"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(3, 32)
        Me.ProgressBar3.Maximum = 1800
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(150, 12)
        Me.ProgressBar3.TabIndex = 164
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.debugchance)
        Me.Panel5.Controls.Add(Me.debugbutton)
        Me.Panel5.Controls.Add(Me.ProgressBar3)
        Me.Panel5.Controls.Add(Me.Button24)
        Me.Panel5.Controls.Add(Me.second)
        Me.Panel5.Controls.Add(Me.minute)
        Me.Panel5.Controls.Add(Me.ListBox3)
        Me.Panel5.Controls.Add(Me.ListBox1)
        Me.Panel5.Location = New System.Drawing.Point(12, 469)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(158, 192)
        Me.Panel5.TabIndex = 167
        Me.Panel5.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Guns", "Cases and Keys"})
        Me.ComboBox1.Location = New System.Drawing.Point(523, 151)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(197, 21)
        Me.ComboBox1.TabIndex = 85
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(476, 151)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(39, 17)
        Me.Label41.TabIndex = 170
        Me.Label41.Text = "Item:"
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(8, 26)
        Me.ProgressBar4.Maximum = 300
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(248, 10)
        Me.ProgressBar4.TabIndex = 171
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(6, 6)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(134, 17)
        Me.Label74.TabIndex = 172
        Me.Label74.Text = "Next Souvenir Drop:"
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1000
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Panel40.Controls.Add(Me.Button5)
        Me.Panel40.Controls.Add(Me.Label74)
        Me.Panel40.Controls.Add(Me.ProgressBar4)
        Me.Panel40.Location = New System.Drawing.Point(189, 224)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(262, 69)
        Me.Panel40.TabIndex = 173
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.BackColor = System.Drawing.Color.Green
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(82, 40)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 23)
        Me.Button5.TabIndex = 173
        Me.Button5.Text = "Claim"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(189, 324)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(192, 192)
        Me.AxShockwaveFlash1.TabIndex = 174
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImage = My.Resources.Resources.newbg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1294, 680)
        Me.Controls.Add(Me.cheevobox)
        Me.Controls.Add(Me.unlockingpanel)
        Me.Controls.Add(Me.AxShockwaveFlash1)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.authorizepanel)
        Me.Controls.Add(Me.rankicon)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox88)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PictureBox83)
        Me.Controls.Add(Me.inventorypanel)
        Me.Controls.Add(Me.PictureBox81)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.username)
        Me.Controls.Add(Me.avatar)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.PictureBox76)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.caseandkeypanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CS:GO Case Simulator"
        Me.Panel1.ResumeLayout(False)
        CType(Me.selectedkey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selectedcase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lootpanel.ResumeLayout(False)
        Me.lootpanel.PerformLayout()
        CType(Me.whatigot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.lootpreview.ResumeLayout(False)
        CType(Me.preview20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preview1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.avatar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cheevobox.ResumeLayout(False)
        Me.cheevobox.PerformLayout()
        CType(Me.cheevopic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).EndInit()
        Me.caseandkeypanel.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.unlockingpanel.ResumeLayout(False)
        Me.unlockingpanel.PerformLayout()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.rankicon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.authorizepanel.ResumeLayout(False)
        Me.authorizepanel.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
