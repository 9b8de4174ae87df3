Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.btn_sony = New System.Windows.Forms.Button()
        Me.btn_sam = New System.Windows.Forms.Button()
        Me.Btn_LG = New System.Windows.Forms.Button()
        Me.btn_Mot = New System.Windows.Forms.Button()
        Me.btn_iphone = New System.Windows.Forms.Button()
        Me.btn_RIM = New System.Windows.Forms.Button()
        Me.btn_china = New System.Windows.Forms.Button()
        Me.btn_ppc = New System.Windows.Forms.Button()
        Me.btn_user = New System.Windows.Forms.Button()
        Me.pbSidePanel = New System.Windows.Forms.PictureBox()
        Me.lblnokiafilter = New System.Windows.Forms.Label()
        Me.btn_nokia = New System.Windows.Forms.Button()
        Me.lblsonyfilter = New System.Windows.Forms.Label()
        Me.lblsamfilter = New System.Windows.Forms.Label()
        Me.lbllgfilter = New System.Windows.Forms.Label()
        Me.lblmotFilter = New System.Windows.Forms.Label()
        Me.PBorder = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.closebtn = New System.Windows.Forms.Button()
        Me.lblFS = New System.Windows.Forms.Label()
        Me.FadingIN = New System.Windows.Forms.Timer(Me.components)
        Me.ChinaPanel = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.cbn = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.pmot3 = New System.Windows.Forms.Panel()
        Me.lstbMot = New System.Windows.Forms.ListBox()
        Me.PBMot = New System.Windows.Forms.PictureBox()
        Me.btnlmot = New System.Windows.Forms.Button()
        Me.btnVmot = New System.Windows.Forms.Button()
        Me.btnWMot = New System.Windows.Forms.Button()
        Me.BtnCMod = New System.Windows.Forms.Button()
        Me.btnEmot = New System.Windows.Forms.Button()
        Me.btnAmot = New System.Windows.Forms.Button()
        Me.btnallmot = New System.Windows.Forms.Button()
        Me.btnFSmot = New System.Windows.Forms.Button()
        Me.btnOIMOT = New System.Windows.Forms.Button()
        Me.btnIMot = New System.Windows.Forms.Button()
        Me.pmot2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pmot1 = New System.Windows.Forms.Panel()
        Me.lblmot3 = New System.Windows.Forms.Label()
        Me.CBSelModMot = New System.Windows.Forms.ComboBox()
        Me.btnMotSearch = New System.Windows.Forms.Button()
        Me.lblmot2 = New System.Windows.Forms.Label()
        Me.lblmot1 = New System.Windows.Forms.Label()
        Me.TBKeywordMot = New System.Windows.Forms.TextBox()
        Me.CBProblemMot = New System.Windows.Forms.ComboBox()
        Me.MotorolaPanel = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lstbLG = New System.Windows.Forms.ListBox()
        Me.p1lg = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.p2lg = New System.Windows.Forms.Panel()
        Me.lbllg3 = New System.Windows.Forms.Label()
        Me.CBSelModLG = New System.Windows.Forms.ComboBox()
        Me.btnLGSearch = New System.Windows.Forms.Button()
        Me.lbllg2 = New System.Windows.Forms.Label()
        Me.lbllg1 = New System.Windows.Forms.Label()
        Me.TBKeywordLG = New System.Windows.Forms.TextBox()
        Me.CBProblemLG = New System.Windows.Forms.ComboBox()
        Me.PBLG = New System.Windows.Forms.PictureBox()
        Me.btn1LG = New System.Windows.Forms.Button()
        Me.btn2lg = New System.Windows.Forms.Button()
        Me.btn3lg = New System.Windows.Forms.Button()
        Me.btn4lg = New System.Windows.Forms.Button()
        Me.btn5lg = New System.Windows.Forms.Button()
        Me.btn6lg = New System.Windows.Forms.Button()
        Me.btn7lg = New System.Windows.Forms.Button()
        Me.btn8lg = New System.Windows.Forms.Button()
        Me.btnalllg = New System.Windows.Forms.Button()
        Me.btnFSLG = New System.Windows.Forms.Button()
        Me.BtnIOLG = New System.Windows.Forms.Button()
        Me.LGPanel = New System.Windows.Forms.Panel()
        Me.p0 = New System.Windows.Forms.Panel()
        Me.lstbSamsung = New System.Windows.Forms.ListBox()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.Lblsam3 = New System.Windows.Forms.Label()
        Me.CBSelModSam = New System.Windows.Forms.ComboBox()
        Me.btnsamsearch = New System.Windows.Forms.Button()
        Me.lblsam2 = New System.Windows.Forms.Label()
        Me.lblsam1 = New System.Windows.Forms.Label()
        Me.TBKeywordSam = New System.Windows.Forms.TextBox()
        Me.CBProblemSam = New System.Windows.Forms.ComboBox()
        Me.PBSam = New System.Windows.Forms.PictureBox()
        Me.btnd = New System.Windows.Forms.Button()
        Me.btne = New System.Windows.Forms.Button()
        Me.btnsamC = New System.Windows.Forms.Button()
        Me.btnsamZ = New System.Windows.Forms.Button()
        Me.btnSamJ = New System.Windows.Forms.Button()
        Me.BtnsamP = New System.Windows.Forms.Button()
        Me.BtnSamB = New System.Windows.Forms.Button()
        Me.btnsamall = New System.Windows.Forms.Button()
        Me.btnsamU = New System.Windows.Forms.Button()
        Me.btnM = New System.Windows.Forms.Button()
        Me.btnsamfs = New System.Windows.Forms.Button()
        Me.btnOISam = New System.Windows.Forms.Button()
        Me.SamsungPanel = New System.Windows.Forms.Panel()
        Me.P2Sony = New System.Windows.Forms.Panel()
        Me.lstbSony = New System.Windows.Forms.ListBox()
        Me.PBSony = New System.Windows.Forms.PictureBox()
        Me.btnK = New System.Windows.Forms.Button()
        Me.btnw = New System.Windows.Forms.Button()
        Me.btnc = New System.Windows.Forms.Button()
        Me.btnz = New System.Windows.Forms.Button()
        Me.btnj = New System.Windows.Forms.Button()
        Me.btnp = New System.Windows.Forms.Button()
        Me.btns = New System.Windows.Forms.Button()
        Me.btnallSony = New System.Windows.Forms.Button()
        Me.btnFSSony = New System.Windows.Forms.Button()
        Me.btnOISony = New System.Windows.Forms.Button()
        Me.btnT = New System.Windows.Forms.Button()
        Me.P1Sony = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.P3Sony = New System.Windows.Forms.Panel()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.CBSelModSony = New System.Windows.Forms.ComboBox()
        Me.btnSonySearch = New System.Windows.Forms.Button()
        Me.lbl0 = New System.Windows.Forms.Label()
        Me.lbl = New System.Windows.Forms.Label()
        Me.TBKeywordSony = New System.Windows.Forms.TextBox()
        Me.CBProblemSony = New System.Windows.Forms.ComboBox()
        Me.SonyPanel = New System.Windows.Forms.Panel()
        Me.btn1x = New System.Windows.Forms.Button()
        Me.btn2x = New System.Windows.Forms.Button()
        Me.btn3x = New System.Windows.Forms.Button()
        Me.btn4x = New System.Windows.Forms.Button()
        Me.btn5x = New System.Windows.Forms.Button()
        Me.btn6x = New System.Windows.Forms.Button()
        Me.btn7x = New System.Windows.Forms.Button()
        Me.btn8x = New System.Windows.Forms.Button()
        Me.btn9x = New System.Windows.Forms.Button()
        Me.btnnx = New System.Windows.Forms.Button()
        Me.btnex = New System.Windows.Forms.Button()
        Me.btnAllN = New System.Windows.Forms.Button()
        Me.NokiaP2 = New System.Windows.Forms.Panel()
        Me.lstbNokia = New System.Windows.Forms.ListBox()
        Me.NokiaSP = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.NokiaSP2 = New System.Windows.Forms.Panel()
        Me.lblNokia3 = New System.Windows.Forms.Label()
        Me.CBSelModNokia = New System.Windows.Forms.ComboBox()
        Me.btnNokiaSearch = New System.Windows.Forms.Button()
        Me.lblNokia2 = New System.Windows.Forms.Label()
        Me.lblNokia1 = New System.Windows.Forms.Label()
        Me.TBKeywordNokia = New System.Windows.Forms.TextBox()
        Me.CBProblemNokia = New System.Windows.Forms.ComboBox()
        Me.PBNokia = New System.Windows.Forms.PictureBox()
        Me.btnFSNokia = New System.Windows.Forms.Button()
        Me.btnOINokia = New System.Windows.Forms.Button()
        Me.NokiaPanel = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.UserPanel = New System.Windows.Forms.Panel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PPCPanel = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MPlayer = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.pbSidePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBorder.SuspendLayout()
        Me.ChinaPanel.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.pmot3.SuspendLayout()
        CType(Me.PBMot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pmot2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pmot1.SuspendLayout()
        Me.MotorolaPanel.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.p1lg.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2lg.SuspendLayout()
        CType(Me.PBLG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LGPanel.SuspendLayout()
        Me.p0.SuspendLayout()
        Me.p2.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p1.SuspendLayout()
        CType(Me.PBSam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SamsungPanel.SuspendLayout()
        Me.P2Sony.SuspendLayout()
        CType(Me.PBSony, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1Sony.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3Sony.SuspendLayout()
        Me.SonyPanel.SuspendLayout()
        Me.NokiaP2.SuspendLayout()
        Me.NokiaSP.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NokiaSP2.SuspendLayout()
        CType(Me.PBNokia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NokiaPanel.SuspendLayout()
        Me.UserPanel.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PPCPanel.SuspendLayout()
        CType(Me.MPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_sony
        '
        Me.btn_sony.BackColor = System.Drawing.Color.Transparent
        Me.btn_sony.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_sony.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_sony.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sony.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_sony.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sony.ForeColor = System.Drawing.Color.Black
        Me.btn_sony.Location = New System.Drawing.Point(8, 136)
        Me.btn_sony.Name = "btn_sony"
        Me.btn_sony.Size = New System.Drawing.Size(105, 41)
        Me.btn_sony.TabIndex = 1
        Me.btn_sony.Text = "Sonyericsson"
        Me.btn_sony.UseVisualStyleBackColor = False
        '
        'btn_sam
        '
        Me.btn_sam.BackColor = System.Drawing.Color.Transparent
        Me.btn_sam.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_sam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_sam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sam.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_sam.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sam.ForeColor = System.Drawing.Color.Black
        Me.btn_sam.Location = New System.Drawing.Point(8, 180)
        Me.btn_sam.Name = "btn_sam"
        Me.btn_sam.Size = New System.Drawing.Size(105, 41)
        Me.btn_sam.TabIndex = 2
        Me.btn_sam.Text = "Samsung"
        Me.btn_sam.UseVisualStyleBackColor = False
        '
        'Btn_LG
        '
        Me.Btn_LG.BackColor = System.Drawing.Color.Transparent
        Me.Btn_LG.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.Btn_LG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_LG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_LG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_LG.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LG.ForeColor = System.Drawing.Color.Black
        Me.Btn_LG.Location = New System.Drawing.Point(8, 224)
        Me.Btn_LG.Name = "Btn_LG"
        Me.Btn_LG.Size = New System.Drawing.Size(105, 41)
        Me.Btn_LG.TabIndex = 3
        Me.Btn_LG.Text = "LG"
        Me.Btn_LG.UseVisualStyleBackColor = False
        '
        'btn_Mot
        '
        Me.btn_Mot.BackColor = System.Drawing.Color.Transparent
        Me.btn_Mot.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_Mot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Mot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Mot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Mot.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Mot.ForeColor = System.Drawing.Color.Black
        Me.btn_Mot.Location = New System.Drawing.Point(8, 268)
        Me.btn_Mot.Name = "btn_Mot"
        Me.btn_Mot.Size = New System.Drawing.Size(105, 41)
        Me.btn_Mot.TabIndex = 4
        Me.btn_Mot.Text = "Motorola"
        Me.btn_Mot.UseVisualStyleBackColor = False
        '
        'btn_iphone
        '
        Me.btn_iphone.BackColor = System.Drawing.Color.Transparent
        Me.btn_iphone.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_iphone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_iphone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_iphone.Enabled = False
        Me.btn_iphone.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_iphone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_iphone.ForeColor = System.Drawing.Color.Black
        Me.btn_iphone.Location = New System.Drawing.Point(8, 312)
        Me.btn_iphone.Name = "btn_iphone"
        Me.btn_iphone.Size = New System.Drawing.Size(105, 41)
        Me.btn_iphone.TabIndex = 5
        Me.btn_iphone.Text = "IPHONE"
        Me.btn_iphone.UseVisualStyleBackColor = False
        '
        'btn_RIM
        '
        Me.btn_RIM.BackColor = System.Drawing.Color.Transparent
        Me.btn_RIM.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_RIM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_RIM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_RIM.Enabled = False
        Me.btn_RIM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_RIM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RIM.ForeColor = System.Drawing.Color.Black
        Me.btn_RIM.Location = New System.Drawing.Point(8, 356)
        Me.btn_RIM.Name = "btn_RIM"
        Me.btn_RIM.Size = New System.Drawing.Size(105, 41)
        Me.btn_RIM.TabIndex = 6
        Me.btn_RIM.Text = "BlackBerry (RIM)"
        Me.btn_RIM.UseVisualStyleBackColor = False
        '
        'btn_china
        '
        Me.btn_china.BackColor = System.Drawing.Color.Transparent
        Me.btn_china.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_china.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_china.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_china.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_china.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_china.ForeColor = System.Drawing.Color.Black
        Me.btn_china.Location = New System.Drawing.Point(8, 491)
        Me.btn_china.Name = "btn_china"
        Me.btn_china.Size = New System.Drawing.Size(105, 41)
        Me.btn_china.TabIndex = 7
        Me.btn_china.Text = "Internet"
        Me.btn_china.UseVisualStyleBackColor = False
        '
        'btn_ppc
        '
        Me.btn_ppc.BackColor = System.Drawing.Color.Transparent
        Me.btn_ppc.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_ppc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_ppc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ppc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_ppc.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ppc.ForeColor = System.Drawing.Color.Black
        Me.btn_ppc.Location = New System.Drawing.Point(8, 446)
        Me.btn_ppc.Name = "btn_ppc"
        Me.btn_ppc.Size = New System.Drawing.Size(105, 41)
        Me.btn_ppc.TabIndex = 8
        Me.btn_ppc.Text = "Media Player"
        Me.btn_ppc.UseVisualStyleBackColor = False
        '
        'btn_user
        '
        Me.btn_user.BackColor = System.Drawing.Color.Transparent
        Me.btn_user.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_user.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_user.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_user.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_user.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_user.ForeColor = System.Drawing.Color.Red
        Me.btn_user.Location = New System.Drawing.Point(8, 535)
        Me.btn_user.Name = "btn_user"
        Me.btn_user.Size = New System.Drawing.Size(105, 41)
        Me.btn_user.TabIndex = 9
        Me.btn_user.Text = "Check For Update"
        Me.btn_user.UseVisualStyleBackColor = False
        '
        'pbSidePanel
        '
        Me.pbSidePanel.BackColor = System.Drawing.Color.Transparent
        Me.pbSidePanel.BackgroundImage = My.Resources.Resources.panelBack3
        Me.pbSidePanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbSidePanel.Location = New System.Drawing.Point(-2, -2)
        Me.pbSidePanel.Name = "pbSidePanel"
        Me.pbSidePanel.Size = New System.Drawing.Size(61, 622)
        Me.pbSidePanel.TabIndex = 28
        Me.pbSidePanel.TabStop = False
        '
        'lblnokiafilter
        '
        Me.lblnokiafilter.AutoSize = True
        Me.lblnokiafilter.Location = New System.Drawing.Point(5, 636)
        Me.lblnokiafilter.Name = "lblnokiafilter"
        Me.lblnokiafilter.Size = New System.Drawing.Size(15, 13)
        Me.lblnokiafilter.TabIndex = 60
        Me.lblnokiafilter.Text = "N"
        Me.lblnokiafilter.Visible = False
        '
        'btn_nokia
        '
        Me.btn_nokia.BackColor = System.Drawing.Color.Transparent
        Me.btn_nokia.BackgroundImage = My.Resources.Resources.buttonDisable
        Me.btn_nokia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_nokia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_nokia.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_nokia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_nokia.ForeColor = System.Drawing.Color.Black
        Me.btn_nokia.Location = New System.Drawing.Point(8, 92)
        Me.btn_nokia.Name = "btn_nokia"
        Me.btn_nokia.Size = New System.Drawing.Size(105, 41)
        Me.btn_nokia.TabIndex = 0
        Me.btn_nokia.Text = "Nokia"
        Me.btn_nokia.UseVisualStyleBackColor = False
        '
        'lblsonyfilter
        '
        Me.lblsonyfilter.AutoSize = True
        Me.lblsonyfilter.Location = New System.Drawing.Point(19, 636)
        Me.lblsonyfilter.Name = "lblsonyfilter"
        Me.lblsonyfilter.Size = New System.Drawing.Size(31, 13)
        Me.lblsonyfilter.TabIndex = 54
        Me.lblsonyfilter.Text = "sony"
        Me.lblsonyfilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblsonyfilter.Visible = False
        '
        'lblsamfilter
        '
        Me.lblsamfilter.AutoSize = True
        Me.lblsamfilter.Location = New System.Drawing.Point(23, 612)
        Me.lblsamfilter.Name = "lblsamfilter"
        Me.lblsamfilter.Size = New System.Drawing.Size(27, 13)
        Me.lblsamfilter.TabIndex = 61
        Me.lblsamfilter.Text = "sam"
        Me.lblsamfilter.Visible = False
        '
        'lbllgfilter
        '
        Me.lbllgfilter.AutoSize = True
        Me.lbllgfilter.Location = New System.Drawing.Point(12, 610)
        Me.lbllgfilter.Name = "lbllgfilter"
        Me.lbllgfilter.Size = New System.Drawing.Size(20, 13)
        Me.lbllgfilter.TabIndex = 62
        Me.lbllgfilter.Text = "LG"
        Me.lbllgfilter.Visible = False
        '
        'lblmotFilter
        '
        Me.lblmotFilter.AutoSize = True
        Me.lblmotFilter.Location = New System.Drawing.Point(5, 609)
        Me.lblmotFilter.Name = "lblmotFilter"
        Me.lblmotFilter.Size = New System.Drawing.Size(20, 13)
        Me.lblmotFilter.TabIndex = 63
        Me.lblmotFilter.Text = "LG"
        Me.lblmotFilter.Visible = False
        '
        'PBorder
        '
        Me.PBorder.BackColor = System.Drawing.Color.Black
        Me.PBorder.BackgroundImage = My.Resources.Resources.Border
        Me.PBorder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBorder.Controls.Add(Me.Button7)
        Me.PBorder.Controls.Add(Me.closebtn)
        Me.PBorder.Location = New System.Drawing.Point(-2, -1)
        Me.PBorder.Name = "PBorder"
        Me.PBorder.Size = New System.Drawing.Size(843, 53)
        Me.PBorder.TabIndex = 64
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.panelBack3
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(706, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(67, 25)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Minimize"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'closebtn
        '
        Me.closebtn.BackgroundImage = My.Resources.Resources.Close
        Me.closebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.closebtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.closebtn.Location = New System.Drawing.Point(772, 0)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(67, 25)
        Me.closebtn.TabIndex = 0
        Me.closebtn.UseVisualStyleBackColor = True
        '
        'lblFS
        '
        Me.lblFS.AutoSize = True
        Me.lblFS.Location = New System.Drawing.Point(56, 607)
        Me.lblFS.Name = "lblFS"
        Me.lblFS.Size = New System.Drawing.Size(0, 13)
        Me.lblFS.TabIndex = 0
        Me.lblFS.Visible = False
        '
        'FadingIN
        '
        Me.FadingIN.Enabled = True
        '
        'ChinaPanel
        '
        Me.ChinaPanel.BackgroundImage = My.Resources.Resources.BackImag
        Me.ChinaPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ChinaPanel.Controls.Add(Me.Button4)
        Me.ChinaPanel.Controls.Add(Me.Panel4)
        Me.ChinaPanel.Controls.Add(Me.WebBrowser1)
        Me.ChinaPanel.Location = New System.Drawing.Point(120, 63)
        Me.ChinaPanel.Name = "ChinaPanel"
        Me.ChinaPanel.Size = New System.Drawing.Size(707, 544)
        Me.ChinaPanel.TabIndex = 58
        Me.ChinaPanel.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(573, 494)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(131, 47)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Full Screen"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.Panelback
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Panel17)
        Me.Panel4.Controls.Add(Me.Panel9)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Location = New System.Drawing.Point(0, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(707, 55)
        Me.Panel4.TabIndex = 1
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label20)
        Me.Panel17.Controls.Add(Me.ComboBox8)
        Me.Panel17.Location = New System.Drawing.Point(471, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(229, 50)
        Me.Panel17.TabIndex = 8
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(58, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(107, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Entertainment Sites"
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.Silver
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Items.AddRange(New Object() {"www.youtube.com", "www.mp3raid.com", "www.stagevu.com", "www.apniisp.com", "www.songs.pk", "www.muzikmaza.com"})
        Me.ComboBox8.Location = New System.Drawing.Point(23, 22)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(186, 21)
        Me.ComboBox8.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Controls.Add(Me.ComboBox7)
        Me.Panel9.Location = New System.Drawing.Point(238, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(229, 50)
        Me.Panel9.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(45, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(137, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Software Download Sites"
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.Silver
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Items.AddRange(New Object() {"http://www.download.com", "http://www.soft32.com", "http://www.brothersoft.com/", "http://www.topdownloads.net/", "http://www.freedownloadscenter.com/", "http://www.download3000.com/", "http://downloads.zdnet.com/"})
        Me.ComboBox7.Location = New System.Drawing.Point(23, 22)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(186, 21)
        Me.ComboBox7.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.cbn)
        Me.Panel7.Controls.Add(Me.Button5)
        Me.Panel7.Location = New System.Drawing.Point(8, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(226, 50)
        Me.Panel7.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Button6)
        Me.Panel8.Controls.Add(Me.Button10)
        Me.Panel8.Controls.Add(Me.Button8)
        Me.Panel8.Controls.Add(Me.Button9)
        Me.Panel8.Location = New System.Drawing.Point(8, 24)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(210, 24)
        Me.Panel8.TabIndex = 6
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(41, 21)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Back"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(145, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(61, 21)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "Forward"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(44, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(56, 21)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Refresh"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(100, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(45, 21)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "Home"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'cbn
        '
        Me.cbn.FormattingEnabled = True
        Me.cbn.Location = New System.Drawing.Point(8, 3)
        Me.cbn.Name = "cbn"
        Me.cbn.Size = New System.Drawing.Size(176, 21)
        Me.cbn.TabIndex = 1
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = My.Resources.Resources.statusbar
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(185, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 21)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Go"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(7, 59)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(693, 478)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://forum.gsmhosting.com/vbb/index.php", System.UriKind.Absolute)
        '
        'pmot3
        '
        Me.pmot3.BackgroundImage = My.Resources.Resources.panelBack3
        Me.pmot3.Controls.Add(Me.lstbMot)
        Me.pmot3.Location = New System.Drawing.Point(4, 89)
        Me.pmot3.Name = "pmot3"
        Me.pmot3.Size = New System.Drawing.Size(159, 454)
        Me.pmot3.TabIndex = 44
        '
        'lstbMot
        '
        Me.lstbMot.BackColor = System.Drawing.Color.Silver
        Me.lstbMot.FormattingEnabled = True
        Me.lstbMot.Location = New System.Drawing.Point(5, 4)
        Me.lstbMot.Name = "lstbMot"
        Me.lstbMot.Size = New System.Drawing.Size(148, 446)
        Me.lstbMot.TabIndex = 42
        '
        'PBMot
        '
        Me.PBMot.BackColor = System.Drawing.Color.Black
        Me.PBMot.ErrorImage = My.Resources.Resources.s1
        Me.PBMot.Image = My.Resources.Resources.img_13771_aug24_motorola_a1200
        Me.PBMot.InitialImage = My.Resources.Resources.s1
        Me.PBMot.Location = New System.Drawing.Point(163, 97)
        Me.PBMot.Name = "PBMot"
        Me.PBMot.Size = New System.Drawing.Size(538, 442)
        Me.PBMot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBMot.WaitOnLoad = True
        Me.PBMot.TabIndex = 45
        Me.PBMot.TabStop = False
        '
        'btnlmot
        '
        Me.btnlmot.BackColor = System.Drawing.Color.Transparent
        Me.btnlmot.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnlmot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnlmot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnlmot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnlmot.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlmot.ForeColor = System.Drawing.Color.Lime
        Me.btnlmot.Location = New System.Drawing.Point(73, 6)
        Me.btnlmot.Name = "btnlmot"
        Me.btnlmot.Size = New System.Drawing.Size(72, 27)
        Me.btnlmot.TabIndex = 46
        Me.btnlmot.Text = "L Series"
        Me.btnlmot.UseVisualStyleBackColor = False
        '
        'btnVmot
        '
        Me.btnVmot.BackColor = System.Drawing.Color.Transparent
        Me.btnVmot.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnVmot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVmot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVmot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnVmot.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVmot.ForeColor = System.Drawing.Color.Lime
        Me.btnVmot.Location = New System.Drawing.Point(142, 6)
        Me.btnVmot.Name = "btnVmot"
        Me.btnVmot.Size = New System.Drawing.Size(72, 27)
        Me.btnVmot.TabIndex = 47
        Me.btnVmot.Text = "V Series"
        Me.btnVmot.UseVisualStyleBackColor = False
        '
        'btnWMot
        '
        Me.btnWMot.BackColor = System.Drawing.Color.Transparent
        Me.btnWMot.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnWMot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWMot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWMot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnWMot.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWMot.ForeColor = System.Drawing.Color.Lime
        Me.btnWMot.Location = New System.Drawing.Point(212, 6)
        Me.btnWMot.Name = "btnWMot"
        Me.btnWMot.Size = New System.Drawing.Size(72, 27)
        Me.btnWMot.TabIndex = 48
        Me.btnWMot.Text = "W Series"
        Me.btnWMot.UseVisualStyleBackColor = False
        '
        'BtnCMod
        '
        Me.BtnCMod.BackColor = System.Drawing.Color.Transparent
        Me.BtnCMod.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.BtnCMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCMod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCMod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCMod.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCMod.ForeColor = System.Drawing.Color.Lime
        Me.BtnCMod.Location = New System.Drawing.Point(281, 6)
        Me.BtnCMod.Name = "BtnCMod"
        Me.BtnCMod.Size = New System.Drawing.Size(72, 27)
        Me.BtnCMod.TabIndex = 49
        Me.BtnCMod.Text = "C Series"
        Me.BtnCMod.UseVisualStyleBackColor = False
        '
        'btnEmot
        '
        Me.btnEmot.BackColor = System.Drawing.Color.Transparent
        Me.btnEmot.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnEmot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEmot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEmot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEmot.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmot.ForeColor = System.Drawing.Color.Lime
        Me.btnEmot.Location = New System.Drawing.Point(349, 6)
        Me.btnEmot.Name = "btnEmot"
        Me.btnEmot.Size = New System.Drawing.Size(72, 27)
        Me.btnEmot.TabIndex = 50
        Me.btnEmot.Text = "E Series"
        Me.btnEmot.UseVisualStyleBackColor = False
        '
        'btnAmot
        '
        Me.btnAmot.BackColor = System.Drawing.Color.Transparent
        Me.btnAmot.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnAmot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAmot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAmot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAmot.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmot.ForeColor = System.Drawing.Color.Lime
        Me.btnAmot.Location = New System.Drawing.Point(4, 6)
        Me.btnAmot.Name = "btnAmot"
        Me.btnAmot.Size = New System.Drawing.Size(72, 27)
        Me.btnAmot.TabIndex = 51
        Me.btnAmot.Text = "A Series"
        Me.btnAmot.UseVisualStyleBackColor = False
        '
        'btnallmot
        '
        Me.btnallmot.BackColor = System.Drawing.Color.Transparent
        Me.btnallmot.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnallmot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnallmot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnallmot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnallmot.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnallmot.ForeColor = System.Drawing.Color.Lime
        Me.btnallmot.Location = New System.Drawing.Point(489, 7)
        Me.btnallmot.Name = "btnallmot"
        Me.btnallmot.Size = New System.Drawing.Size(211, 27)
        Me.btnallmot.TabIndex = 52
        Me.btnallmot.Text = "All Available"
        Me.btnallmot.UseVisualStyleBackColor = False
        '
        'btnFSmot
        '
        Me.btnFSmot.BackColor = System.Drawing.Color.Transparent
        Me.btnFSmot.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnFSmot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFSmot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFSmot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnFSmot.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFSmot.ForeColor = System.Drawing.Color.Lime
        Me.btnFSmot.Location = New System.Drawing.Point(609, 502)
        Me.btnFSmot.Name = "btnFSmot"
        Me.btnFSmot.Size = New System.Drawing.Size(80, 27)
        Me.btnFSmot.TabIndex = 53
        Me.btnFSmot.Text = "Full Screen"
        Me.btnFSmot.UseVisualStyleBackColor = False
        Me.btnFSmot.Visible = False
        '
        'btnOIMOT
        '
        Me.btnOIMOT.BackColor = System.Drawing.Color.Transparent
        Me.btnOIMOT.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnOIMOT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOIMOT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOIMOT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOIMOT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOIMOT.ForeColor = System.Drawing.Color.Lime
        Me.btnOIMOT.Location = New System.Drawing.Point(498, 502)
        Me.btnOIMOT.Name = "btnOIMOT"
        Me.btnOIMOT.Size = New System.Drawing.Size(104, 27)
        Me.btnOIMOT.TabIndex = 54
        Me.btnOIMOT.Text = "Open This Image"
        Me.btnOIMOT.UseVisualStyleBackColor = False
        Me.btnOIMOT.Visible = False
        '
        'btnIMot
        '
        Me.btnIMot.BackColor = System.Drawing.Color.Transparent
        Me.btnIMot.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnIMot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnIMot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnIMot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIMot.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIMot.ForeColor = System.Drawing.Color.Lime
        Me.btnIMot.Location = New System.Drawing.Point(419, 7)
        Me.btnIMot.Name = "btnIMot"
        Me.btnIMot.Size = New System.Drawing.Size(72, 27)
        Me.btnIMot.TabIndex = 55
        Me.btnIMot.Text = "I Series"
        Me.btnIMot.UseVisualStyleBackColor = False
        '
        'pmot2
        '
        Me.pmot2.BackgroundImage = My.Resources.Resources.Panelback
        Me.pmot2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pmot2.Controls.Add(Me.PictureBox2)
        Me.pmot2.Controls.Add(Me.pmot1)
        Me.pmot2.Controls.Add(Me.btnMotSearch)
        Me.pmot2.Controls.Add(Me.lblmot2)
        Me.pmot2.Controls.Add(Me.lblmot1)
        Me.pmot2.Controls.Add(Me.TBKeywordMot)
        Me.pmot2.Controls.Add(Me.CBProblemMot)
        Me.pmot2.Location = New System.Drawing.Point(4, 36)
        Me.pmot2.Name = "pmot2"
        Me.pmot2.Size = New System.Drawing.Size(696, 55)
        Me.pmot2.TabIndex = 41
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.MotLOGO
        Me.PictureBox2.Location = New System.Drawing.Point(597, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(69, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 45
        Me.PictureBox2.TabStop = False
        '
        'pmot1
        '
        Me.pmot1.BackgroundImage = My.Resources.Resources.panelBack3
        Me.pmot1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pmot1.Controls.Add(Me.lblmot3)
        Me.pmot1.Controls.Add(Me.CBSelModMot)
        Me.pmot1.Location = New System.Drawing.Point(316, 3)
        Me.pmot1.Name = "pmot1"
        Me.pmot1.Size = New System.Drawing.Size(187, 49)
        Me.pmot1.TabIndex = 44
        '
        'lblmot3
        '
        Me.lblmot3.AutoSize = True
        Me.lblmot3.BackColor = System.Drawing.Color.Transparent
        Me.lblmot3.ForeColor = System.Drawing.Color.White
        Me.lblmot3.Location = New System.Drawing.Point(7, 17)
        Me.lblmot3.Name = "lblmot3"
        Me.lblmot3.Size = New System.Drawing.Size(59, 13)
        Me.lblmot3.TabIndex = 31
        Me.lblmot3.Text = "Set Model"
        '
        'CBSelModMot
        '
        Me.CBSelModMot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBSelModMot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBSelModMot.DropDownHeight = 120
        Me.CBSelModMot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSelModMot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBSelModMot.FormattingEnabled = True
        Me.CBSelModMot.IntegralHeight = False
        Me.CBSelModMot.Location = New System.Drawing.Point(69, 13)
        Me.CBSelModMot.Name = "CBSelModMot"
        Me.CBSelModMot.Size = New System.Drawing.Size(111, 21)
        Me.CBSelModMot.Sorted = True
        Me.CBSelModMot.TabIndex = 30
        '
        'btnMotSearch
        '
        Me.btnMotSearch.BackColor = System.Drawing.Color.Transparent
        Me.btnMotSearch.BackgroundImage = My.Resources.Resources.search
        Me.btnMotSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMotSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMotSearch.Location = New System.Drawing.Point(506, 4)
        Me.btnMotSearch.Name = "btnMotSearch"
        Me.btnMotSearch.Size = New System.Drawing.Size(58, 44)
        Me.btnMotSearch.TabIndex = 29
        Me.btnMotSearch.UseVisualStyleBackColor = False
        '
        'lblmot2
        '
        Me.lblmot2.AutoSize = True
        Me.lblmot2.BackColor = System.Drawing.Color.Transparent
        Me.lblmot2.ForeColor = System.Drawing.Color.White
        Me.lblmot2.Location = New System.Drawing.Point(8, 31)
        Me.lblmot2.Name = "lblmot2"
        Me.lblmot2.Size = New System.Drawing.Size(101, 13)
        Me.lblmot2.TabIndex = 28
        Me.lblmot2.Text = "Search By Problem"
        '
        'lblmot1
        '
        Me.lblmot1.AutoSize = True
        Me.lblmot1.BackColor = System.Drawing.Color.Transparent
        Me.lblmot1.ForeColor = System.Drawing.Color.White
        Me.lblmot1.Location = New System.Drawing.Point(6, 8)
        Me.lblmot1.Name = "lblmot1"
        Me.lblmot1.Size = New System.Drawing.Size(103, 13)
        Me.lblmot1.TabIndex = 27
        Me.lblmot1.Text = "Search By Keyword"
        '
        'TBKeywordMot
        '
        Me.TBKeywordMot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBKeywordMot.Location = New System.Drawing.Point(111, 4)
        Me.TBKeywordMot.Name = "TBKeywordMot"
        Me.TBKeywordMot.Size = New System.Drawing.Size(203, 22)
        Me.TBKeywordMot.TabIndex = 23
        '
        'CBProblemMot
        '
        Me.CBProblemMot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBProblemMot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBProblemMot.DropDownHeight = 120
        Me.CBProblemMot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBProblemMot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBProblemMot.FormattingEnabled = True
        Me.CBProblemMot.IntegralHeight = False
        Me.CBProblemMot.Items.AddRange(New Object() {"Bluetooth", "Buzzer", "Camera", "Charge", "Charging", "Display", "Display Light", "Earepice", "Keypad", "Keys", "Light", "Memory Card", "Mic", "MMC", "Network", "Short", "Sound", "Speaker"})
        Me.CBProblemMot.Location = New System.Drawing.Point(111, 29)
        Me.CBProblemMot.Name = "CBProblemMot"
        Me.CBProblemMot.Size = New System.Drawing.Size(203, 21)
        Me.CBProblemMot.Sorted = True
        Me.CBProblemMot.TabIndex = 26
        '
        'MotorolaPanel
        '
        Me.MotorolaPanel.BackColor = System.Drawing.Color.Transparent
        Me.MotorolaPanel.BackgroundImage = My.Resources.Resources.Panelback
        Me.MotorolaPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MotorolaPanel.Controls.Add(Me.pmot2)
        Me.MotorolaPanel.Controls.Add(Me.btnIMot)
        Me.MotorolaPanel.Controls.Add(Me.btnOIMOT)
        Me.MotorolaPanel.Controls.Add(Me.btnFSmot)
        Me.MotorolaPanel.Controls.Add(Me.btnallmot)
        Me.MotorolaPanel.Controls.Add(Me.btnAmot)
        Me.MotorolaPanel.Controls.Add(Me.btnEmot)
        Me.MotorolaPanel.Controls.Add(Me.BtnCMod)
        Me.MotorolaPanel.Controls.Add(Me.btnWMot)
        Me.MotorolaPanel.Controls.Add(Me.btnVmot)
        Me.MotorolaPanel.Controls.Add(Me.btnlmot)
        Me.MotorolaPanel.Controls.Add(Me.PBMot)
        Me.MotorolaPanel.Controls.Add(Me.pmot3)
        Me.MotorolaPanel.Location = New System.Drawing.Point(120, 63)
        Me.MotorolaPanel.Name = "MotorolaPanel"
        Me.MotorolaPanel.Size = New System.Drawing.Size(707, 544)
        Me.MotorolaPanel.TabIndex = 56
        Me.MotorolaPanel.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.panelBack3
        Me.Panel5.Controls.Add(Me.lstbLG)
        Me.Panel5.Location = New System.Drawing.Point(4, 89)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(159, 454)
        Me.Panel5.TabIndex = 44
        '
        'lstbLG
        '
        Me.lstbLG.BackColor = System.Drawing.Color.Silver
        Me.lstbLG.FormattingEnabled = True
        Me.lstbLG.Location = New System.Drawing.Point(5, 4)
        Me.lstbLG.Name = "lstbLG"
        Me.lstbLG.Size = New System.Drawing.Size(148, 446)
        Me.lstbLG.TabIndex = 42
        '
        'p1lg
        '
        Me.p1lg.BackgroundImage = My.Resources.Resources.Panelback
        Me.p1lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1lg.Controls.Add(Me.PictureBox11)
        Me.p1lg.Controls.Add(Me.p2lg)
        Me.p1lg.Controls.Add(Me.btnLGSearch)
        Me.p1lg.Controls.Add(Me.lbllg2)
        Me.p1lg.Controls.Add(Me.lbllg1)
        Me.p1lg.Controls.Add(Me.TBKeywordLG)
        Me.p1lg.Controls.Add(Me.CBProblemLG)
        Me.p1lg.Location = New System.Drawing.Point(4, 36)
        Me.p1lg.Name = "p1lg"
        Me.p1lg.Size = New System.Drawing.Size(697, 55)
        Me.p1lg.TabIndex = 41
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = My.Resources.Resources.LGLOGO
        Me.PictureBox11.Location = New System.Drawing.Point(548, 4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(143, 43)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 45
        Me.PictureBox11.TabStop = False
        '
        'p2lg
        '
        Me.p2lg.BackgroundImage = My.Resources.Resources.panelBack3
        Me.p2lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2lg.Controls.Add(Me.lbllg3)
        Me.p2lg.Controls.Add(Me.CBSelModLG)
        Me.p2lg.Location = New System.Drawing.Point(311, 3)
        Me.p2lg.Name = "p2lg"
        Me.p2lg.Size = New System.Drawing.Size(175, 49)
        Me.p2lg.TabIndex = 44
        '
        'lbllg3
        '
        Me.lbllg3.AutoSize = True
        Me.lbllg3.BackColor = System.Drawing.Color.Transparent
        Me.lbllg3.ForeColor = System.Drawing.Color.White
        Me.lbllg3.Location = New System.Drawing.Point(4, 17)
        Me.lbllg3.Name = "lbllg3"
        Me.lbllg3.Size = New System.Drawing.Size(59, 13)
        Me.lbllg3.TabIndex = 31
        Me.lbllg3.Text = "Set Model"
        '
        'CBSelModLG
        '
        Me.CBSelModLG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBSelModLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBSelModLG.DropDownHeight = 120
        Me.CBSelModLG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSelModLG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBSelModLG.FormattingEnabled = True
        Me.CBSelModLG.IntegralHeight = False
        Me.CBSelModLG.Location = New System.Drawing.Point(66, 13)
        Me.CBSelModLG.Name = "CBSelModLG"
        Me.CBSelModLG.Size = New System.Drawing.Size(106, 21)
        Me.CBSelModLG.Sorted = True
        Me.CBSelModLG.TabIndex = 30
        '
        'btnLGSearch
        '
        Me.btnLGSearch.BackColor = System.Drawing.Color.Transparent
        Me.btnLGSearch.BackgroundImage = My.Resources.Resources.search
        Me.btnLGSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLGSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLGSearch.Location = New System.Drawing.Point(488, 6)
        Me.btnLGSearch.Name = "btnLGSearch"
        Me.btnLGSearch.Size = New System.Drawing.Size(58, 44)
        Me.btnLGSearch.TabIndex = 29
        Me.btnLGSearch.UseVisualStyleBackColor = False
        '
        'lbllg2
        '
        Me.lbllg2.AutoSize = True
        Me.lbllg2.BackColor = System.Drawing.Color.Transparent
        Me.lbllg2.ForeColor = System.Drawing.Color.White
        Me.lbllg2.Location = New System.Drawing.Point(3, 31)
        Me.lbllg2.Name = "lbllg2"
        Me.lbllg2.Size = New System.Drawing.Size(101, 13)
        Me.lbllg2.TabIndex = 28
        Me.lbllg2.Text = "Search By Problem"
        '
        'lbllg1
        '
        Me.lbllg1.AutoSize = True
        Me.lbllg1.BackColor = System.Drawing.Color.Transparent
        Me.lbllg1.ForeColor = System.Drawing.Color.White
        Me.lbllg1.Location = New System.Drawing.Point(2, 8)
        Me.lbllg1.Name = "lbllg1"
        Me.lbllg1.Size = New System.Drawing.Size(103, 13)
        Me.lbllg1.TabIndex = 27
        Me.lbllg1.Text = "Search By Keyword"
        '
        'TBKeywordLG
        '
        Me.TBKeywordLG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBKeywordLG.Location = New System.Drawing.Point(108, 4)
        Me.TBKeywordLG.Name = "TBKeywordLG"
        Me.TBKeywordLG.Size = New System.Drawing.Size(202, 22)
        Me.TBKeywordLG.TabIndex = 23
        '
        'CBProblemLG
        '
        Me.CBProblemLG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBProblemLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBProblemLG.DropDownHeight = 120
        Me.CBProblemLG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBProblemLG.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBProblemLG.FormattingEnabled = True
        Me.CBProblemLG.IntegralHeight = False
        Me.CBProblemLG.Items.AddRange(New Object() {"Bluetooth", "Buzzer", "Camera", "Charge", "Charging", "Display", "Display Light", "Earepice", "Keypad", "Keys", "Light", "Memory Card", "Mic", "MMC", "Network", "Short", "Sound", "Speaker"})
        Me.CBProblemLG.Location = New System.Drawing.Point(108, 29)
        Me.CBProblemLG.Name = "CBProblemLG"
        Me.CBProblemLG.Size = New System.Drawing.Size(202, 21)
        Me.CBProblemLG.Sorted = True
        Me.CBProblemLG.TabIndex = 26
        '
        'PBLG
        '
        Me.PBLG.BackColor = System.Drawing.Color.Black
        Me.PBLG.ErrorImage = My.Resources.Resources.s1
        Me.PBLG.Image = My.Resources.Resources.prada
        Me.PBLG.InitialImage = My.Resources.Resources.s1
        Me.PBLG.Location = New System.Drawing.Point(163, 97)
        Me.PBLG.Name = "PBLG"
        Me.PBLG.Size = New System.Drawing.Size(538, 442)
        Me.PBLG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBLG.WaitOnLoad = True
        Me.PBLG.TabIndex = 45
        Me.PBLG.TabStop = False
        '
        'btn1LG
        '
        Me.btn1LG.BackColor = System.Drawing.Color.Transparent
        Me.btn1LG.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn1LG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1LG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1LG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn1LG.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1LG.ForeColor = System.Drawing.Color.Lime
        Me.btn1LG.Location = New System.Drawing.Point(4, 6)
        Me.btn1LG.Name = "btn1LG"
        Me.btn1LG.Size = New System.Drawing.Size(56, 27)
        Me.btn1LG.TabIndex = 46
        Me.btn1LG.Text = "KG"
        Me.btn1LG.UseVisualStyleBackColor = False
        '
        'btn2lg
        '
        Me.btn2lg.BackColor = System.Drawing.Color.Transparent
        Me.btn2lg.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn2lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2lg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn2lg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn2lg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2lg.ForeColor = System.Drawing.Color.Lime
        Me.btn2lg.Location = New System.Drawing.Point(60, 6)
        Me.btn2lg.Name = "btn2lg"
        Me.btn2lg.Size = New System.Drawing.Size(56, 27)
        Me.btn2lg.TabIndex = 47
        Me.btn2lg.Text = "KP"
        Me.btn2lg.UseVisualStyleBackColor = False
        '
        'btn3lg
        '
        Me.btn3lg.BackColor = System.Drawing.Color.Transparent
        Me.btn3lg.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn3lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3lg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3lg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn3lg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3lg.ForeColor = System.Drawing.Color.Lime
        Me.btn3lg.Location = New System.Drawing.Point(116, 6)
        Me.btn3lg.Name = "btn3lg"
        Me.btn3lg.Size = New System.Drawing.Size(56, 27)
        Me.btn3lg.TabIndex = 48
        Me.btn3lg.Text = "KE"
        Me.btn3lg.UseVisualStyleBackColor = False
        '
        'btn4lg
        '
        Me.btn4lg.BackColor = System.Drawing.Color.Transparent
        Me.btn4lg.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn4lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4lg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn4lg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn4lg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4lg.ForeColor = System.Drawing.Color.Lime
        Me.btn4lg.Location = New System.Drawing.Point(172, 6)
        Me.btn4lg.Name = "btn4lg"
        Me.btn4lg.Size = New System.Drawing.Size(56, 27)
        Me.btn4lg.TabIndex = 49
        Me.btn4lg.Text = "KF"
        Me.btn4lg.UseVisualStyleBackColor = False
        '
        'btn5lg
        '
        Me.btn5lg.BackColor = System.Drawing.Color.Transparent
        Me.btn5lg.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn5lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5lg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn5lg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn5lg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5lg.ForeColor = System.Drawing.Color.Lime
        Me.btn5lg.Location = New System.Drawing.Point(228, 6)
        Me.btn5lg.Name = "btn5lg"
        Me.btn5lg.Size = New System.Drawing.Size(56, 27)
        Me.btn5lg.TabIndex = 50
        Me.btn5lg.Text = "KU"
        Me.btn5lg.UseVisualStyleBackColor = False
        '
        'btn6lg
        '
        Me.btn6lg.BackColor = System.Drawing.Color.Transparent
        Me.btn6lg.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn6lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6lg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn6lg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn6lg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6lg.ForeColor = System.Drawing.Color.Lime
        Me.btn6lg.Location = New System.Drawing.Point(284, 6)
        Me.btn6lg.Name = "btn6lg"
        Me.btn6lg.Size = New System.Drawing.Size(56, 27)
        Me.btn6lg.TabIndex = 51
        Me.btn6lg.Text = "KS"
        Me.btn6lg.UseVisualStyleBackColor = False
        '
        'btn7lg
        '
        Me.btn7lg.BackColor = System.Drawing.Color.Transparent
        Me.btn7lg.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn7lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7lg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn7lg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn7lg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7lg.ForeColor = System.Drawing.Color.Lime
        Me.btn7lg.Location = New System.Drawing.Point(339, 6)
        Me.btn7lg.Name = "btn7lg"
        Me.btn7lg.Size = New System.Drawing.Size(56, 27)
        Me.btn7lg.TabIndex = 52
        Me.btn7lg.Text = "U"
        Me.btn7lg.UseVisualStyleBackColor = False
        '
        'btn8lg
        '
        Me.btn8lg.BackColor = System.Drawing.Color.Transparent
        Me.btn8lg.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn8lg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8lg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn8lg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn8lg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8lg.ForeColor = System.Drawing.Color.Lime
        Me.btn8lg.Location = New System.Drawing.Point(394, 6)
        Me.btn8lg.Name = "btn8lg"
        Me.btn8lg.Size = New System.Drawing.Size(56, 27)
        Me.btn8lg.TabIndex = 53
        Me.btn8lg.Text = "VX"
        Me.btn8lg.UseVisualStyleBackColor = False
        '
        'btnalllg
        '
        Me.btnalllg.BackColor = System.Drawing.Color.Transparent
        Me.btnalllg.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnalllg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnalllg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnalllg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnalllg.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnalllg.ForeColor = System.Drawing.Color.Lime
        Me.btnalllg.Location = New System.Drawing.Point(449, 6)
        Me.btnalllg.Name = "btnalllg"
        Me.btnalllg.Size = New System.Drawing.Size(251, 27)
        Me.btnalllg.TabIndex = 54
        Me.btnalllg.Text = "All Available"
        Me.btnalllg.UseVisualStyleBackColor = False
        '
        'btnFSLG
        '
        Me.btnFSLG.BackColor = System.Drawing.Color.Transparent
        Me.btnFSLG.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnFSLG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFSLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFSLG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnFSLG.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFSLG.ForeColor = System.Drawing.Color.Lime
        Me.btnFSLG.Location = New System.Drawing.Point(610, 502)
        Me.btnFSLG.Name = "btnFSLG"
        Me.btnFSLG.Size = New System.Drawing.Size(80, 27)
        Me.btnFSLG.TabIndex = 55
        Me.btnFSLG.Text = "Full Screen"
        Me.btnFSLG.UseVisualStyleBackColor = False
        Me.btnFSLG.Visible = False
        '
        'BtnIOLG
        '
        Me.BtnIOLG.BackColor = System.Drawing.Color.Transparent
        Me.BtnIOLG.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.BtnIOLG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIOLG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnIOLG.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnIOLG.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIOLG.ForeColor = System.Drawing.Color.Lime
        Me.BtnIOLG.Location = New System.Drawing.Point(499, 502)
        Me.BtnIOLG.Name = "BtnIOLG"
        Me.BtnIOLG.Size = New System.Drawing.Size(104, 27)
        Me.BtnIOLG.TabIndex = 56
        Me.BtnIOLG.Text = "Open This Image"
        Me.BtnIOLG.UseVisualStyleBackColor = False
        Me.BtnIOLG.Visible = False
        '
        'LGPanel
        '
        Me.LGPanel.BackgroundImage = My.Resources.Resources.Panelback
        Me.LGPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LGPanel.Controls.Add(Me.BtnIOLG)
        Me.LGPanel.Controls.Add(Me.btnFSLG)
        Me.LGPanel.Controls.Add(Me.btnalllg)
        Me.LGPanel.Controls.Add(Me.btn8lg)
        Me.LGPanel.Controls.Add(Me.btn7lg)
        Me.LGPanel.Controls.Add(Me.btn6lg)
        Me.LGPanel.Controls.Add(Me.btn5lg)
        Me.LGPanel.Controls.Add(Me.btn4lg)
        Me.LGPanel.Controls.Add(Me.btn3lg)
        Me.LGPanel.Controls.Add(Me.btn2lg)
        Me.LGPanel.Controls.Add(Me.btn1LG)
        Me.LGPanel.Controls.Add(Me.PBLG)
        Me.LGPanel.Controls.Add(Me.p1lg)
        Me.LGPanel.Controls.Add(Me.Panel5)
        Me.LGPanel.Location = New System.Drawing.Point(120, 63)
        Me.LGPanel.Name = "LGPanel"
        Me.LGPanel.Size = New System.Drawing.Size(707, 544)
        Me.LGPanel.TabIndex = 55
        Me.LGPanel.Visible = False
        '
        'p0
        '
        Me.p0.BackgroundImage = My.Resources.Resources.panelBack3
        Me.p0.Controls.Add(Me.lstbSamsung)
        Me.p0.Location = New System.Drawing.Point(4, 89)
        Me.p0.Name = "p0"
        Me.p0.Size = New System.Drawing.Size(159, 454)
        Me.p0.TabIndex = 44
        '
        'lstbSamsung
        '
        Me.lstbSamsung.BackColor = System.Drawing.Color.Silver
        Me.lstbSamsung.FormattingEnabled = True
        Me.lstbSamsung.Location = New System.Drawing.Point(5, 4)
        Me.lstbSamsung.Name = "lstbSamsung"
        Me.lstbSamsung.Size = New System.Drawing.Size(148, 446)
        Me.lstbSamsung.TabIndex = 42
        '
        'p2
        '
        Me.p2.BackgroundImage = My.Resources.Resources.Panelback
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Controls.Add(Me.PictureBox10)
        Me.p2.Controls.Add(Me.p1)
        Me.p2.Controls.Add(Me.btnsamsearch)
        Me.p2.Controls.Add(Me.lblsam2)
        Me.p2.Controls.Add(Me.lblsam1)
        Me.p2.Controls.Add(Me.TBKeywordSam)
        Me.p2.Controls.Add(Me.CBProblemSam)
        Me.p2.Location = New System.Drawing.Point(4, 36)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(697, 55)
        Me.p2.TabIndex = 41
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = My.Resources.Resources.SamsungLOGO
        Me.PictureBox10.Location = New System.Drawing.Point(555, 5)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(140, 46)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 45
        Me.PictureBox10.TabStop = False
        '
        'p1
        '
        Me.p1.BackgroundImage = My.Resources.Resources.panelBack3
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Controls.Add(Me.Lblsam3)
        Me.p1.Controls.Add(Me.CBSelModSam)
        Me.p1.Location = New System.Drawing.Point(311, 3)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(176, 49)
        Me.p1.TabIndex = 44
        '
        'Lblsam3
        '
        Me.Lblsam3.AutoSize = True
        Me.Lblsam3.BackColor = System.Drawing.Color.Transparent
        Me.Lblsam3.ForeColor = System.Drawing.Color.White
        Me.Lblsam3.Location = New System.Drawing.Point(2, 17)
        Me.Lblsam3.Name = "Lblsam3"
        Me.Lblsam3.Size = New System.Drawing.Size(59, 13)
        Me.Lblsam3.TabIndex = 31
        Me.Lblsam3.Text = "Set Model"
        '
        'CBSelModSam
        '
        Me.CBSelModSam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBSelModSam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBSelModSam.DropDownHeight = 120
        Me.CBSelModSam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSelModSam.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBSelModSam.FormattingEnabled = True
        Me.CBSelModSam.IntegralHeight = False
        Me.CBSelModSam.Location = New System.Drawing.Point(62, 13)
        Me.CBSelModSam.Name = "CBSelModSam"
        Me.CBSelModSam.Size = New System.Drawing.Size(111, 21)
        Me.CBSelModSam.Sorted = True
        Me.CBSelModSam.TabIndex = 30
        '
        'btnsamsearch
        '
        Me.btnsamsearch.BackColor = System.Drawing.Color.Transparent
        Me.btnsamsearch.BackgroundImage = My.Resources.Resources.search
        Me.btnsamsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnsamsearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsamsearch.Location = New System.Drawing.Point(489, 4)
        Me.btnsamsearch.Name = "btnsamsearch"
        Me.btnsamsearch.Size = New System.Drawing.Size(58, 44)
        Me.btnsamsearch.TabIndex = 29
        Me.btnsamsearch.UseVisualStyleBackColor = False
        '
        'lblsam2
        '
        Me.lblsam2.AutoSize = True
        Me.lblsam2.BackColor = System.Drawing.Color.Transparent
        Me.lblsam2.ForeColor = System.Drawing.Color.White
        Me.lblsam2.Location = New System.Drawing.Point(5, 31)
        Me.lblsam2.Name = "lblsam2"
        Me.lblsam2.Size = New System.Drawing.Size(101, 13)
        Me.lblsam2.TabIndex = 28
        Me.lblsam2.Text = "Search By Problem"
        '
        'lblsam1
        '
        Me.lblsam1.AutoSize = True
        Me.lblsam1.BackColor = System.Drawing.Color.Transparent
        Me.lblsam1.ForeColor = System.Drawing.Color.White
        Me.lblsam1.Location = New System.Drawing.Point(3, 8)
        Me.lblsam1.Name = "lblsam1"
        Me.lblsam1.Size = New System.Drawing.Size(103, 13)
        Me.lblsam1.TabIndex = 27
        Me.lblsam1.Text = "Search By Keyword"
        '
        'TBKeywordSam
        '
        Me.TBKeywordSam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBKeywordSam.Location = New System.Drawing.Point(108, 4)
        Me.TBKeywordSam.Name = "TBKeywordSam"
        Me.TBKeywordSam.Size = New System.Drawing.Size(202, 22)
        Me.TBKeywordSam.TabIndex = 23
        '
        'CBProblemSam
        '
        Me.CBProblemSam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBProblemSam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBProblemSam.DropDownHeight = 120
        Me.CBProblemSam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBProblemSam.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBProblemSam.FormattingEnabled = True
        Me.CBProblemSam.IntegralHeight = False
        Me.CBProblemSam.Items.AddRange(New Object() {"Bluetooth", "Buzzer", "Camera", "Charge", "Charging", "Display", "Display Light", "Earepice", "Keypad", "Keys", "Light", "Memory Card", "Mic", "MMC", "Network", "Short", "Sound", "Speaker"})
        Me.CBProblemSam.Location = New System.Drawing.Point(108, 29)
        Me.CBProblemSam.Name = "CBProblemSam"
        Me.CBProblemSam.Size = New System.Drawing.Size(202, 21)
        Me.CBProblemSam.Sorted = True
        Me.CBProblemSam.TabIndex = 26
        '
        'PBSam
        '
        Me.PBSam.BackColor = System.Drawing.Color.Black
        Me.PBSam.ErrorImage = My.Resources.Resources.s1
        Me.PBSam.Image = My.Resources.Resources.Samsung_mobil
        Me.PBSam.InitialImage = My.Resources.Resources.s1
        Me.PBSam.Location = New System.Drawing.Point(163, 97)
        Me.PBSam.Name = "PBSam"
        Me.PBSam.Size = New System.Drawing.Size(538, 442)
        Me.PBSam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSam.WaitOnLoad = True
        Me.PBSam.TabIndex = 45
        Me.PBSam.TabStop = False
        '
        'btnd
        '
        Me.btnd.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnd.Location = New System.Drawing.Point(4, 7)
        Me.btnd.Name = "btnd"
        Me.btnd.Size = New System.Drawing.Size(69, 25)
        Me.btnd.TabIndex = 46
        Me.btnd.TabStop = False
        Me.btnd.Text = "D Series"
        Me.btnd.UseVisualStyleBackColor = True
        '
        'btne
        '
        Me.btne.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btne.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btne.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btne.Location = New System.Drawing.Point(68, 7)
        Me.btne.Name = "btne"
        Me.btne.Size = New System.Drawing.Size(69, 25)
        Me.btne.TabIndex = 47
        Me.btne.TabStop = False
        Me.btne.Text = "E Series"
        Me.btne.UseVisualStyleBackColor = True
        '
        'btnsamC
        '
        Me.btnsamC.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnsamC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnsamC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsamC.Location = New System.Drawing.Point(132, 7)
        Me.btnsamC.Name = "btnsamC"
        Me.btnsamC.Size = New System.Drawing.Size(69, 25)
        Me.btnsamC.TabIndex = 48
        Me.btnsamC.TabStop = False
        Me.btnsamC.Text = "C Series"
        Me.btnsamC.UseVisualStyleBackColor = True
        '
        'btnsamZ
        '
        Me.btnsamZ.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnsamZ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnsamZ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsamZ.Location = New System.Drawing.Point(194, 7)
        Me.btnsamZ.Name = "btnsamZ"
        Me.btnsamZ.Size = New System.Drawing.Size(69, 25)
        Me.btnsamZ.TabIndex = 49
        Me.btnsamZ.TabStop = False
        Me.btnsamZ.Text = "Z Series"
        Me.btnsamZ.UseVisualStyleBackColor = True
        '
        'btnSamJ
        '
        Me.btnSamJ.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnSamJ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSamJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSamJ.Location = New System.Drawing.Point(257, 7)
        Me.btnSamJ.Name = "btnSamJ"
        Me.btnSamJ.Size = New System.Drawing.Size(69, 25)
        Me.btnSamJ.TabIndex = 50
        Me.btnSamJ.TabStop = False
        Me.btnSamJ.Text = "J Series"
        Me.btnSamJ.UseVisualStyleBackColor = True
        '
        'BtnsamP
        '
        Me.BtnsamP.BackgroundImage = My.Resources.Resources.panelBack3
        Me.BtnsamP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnsamP.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnsamP.Location = New System.Drawing.Point(315, 7)
        Me.BtnsamP.Name = "BtnsamP"
        Me.BtnsamP.Size = New System.Drawing.Size(69, 25)
        Me.BtnsamP.TabIndex = 51
        Me.BtnsamP.TabStop = False
        Me.BtnsamP.Text = "P Series"
        Me.BtnsamP.UseVisualStyleBackColor = True
        '
        'BtnSamB
        '
        Me.BtnSamB.BackgroundImage = My.Resources.Resources.panelBack3
        Me.BtnSamB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSamB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSamB.Location = New System.Drawing.Point(378, 7)
        Me.BtnSamB.Name = "BtnSamB"
        Me.BtnSamB.Size = New System.Drawing.Size(69, 25)
        Me.BtnSamB.TabIndex = 52
        Me.BtnSamB.TabStop = False
        Me.BtnSamB.Text = "B Series"
        Me.BtnSamB.UseVisualStyleBackColor = True
        '
        'btnsamall
        '
        Me.btnsamall.BackColor = System.Drawing.Color.Transparent
        Me.btnsamall.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnsamall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnsamall.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsamall.Location = New System.Drawing.Point(573, 7)
        Me.btnsamall.Name = "btnsamall"
        Me.btnsamall.Size = New System.Drawing.Size(128, 25)
        Me.btnsamall.TabIndex = 53
        Me.btnsamall.Text = "All Available"
        Me.btnsamall.UseVisualStyleBackColor = False
        '
        'btnsamU
        '
        Me.btnsamU.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnsamU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnsamU.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsamU.Location = New System.Drawing.Point(441, 7)
        Me.btnsamU.Name = "btnsamU"
        Me.btnsamU.Size = New System.Drawing.Size(69, 25)
        Me.btnsamU.TabIndex = 54
        Me.btnsamU.TabStop = False
        Me.btnsamU.Text = "U Series"
        Me.btnsamU.UseVisualStyleBackColor = True
        '
        'btnM
        '
        Me.btnM.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnM.Location = New System.Drawing.Point(503, 7)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(72, 25)
        Me.btnM.TabIndex = 55
        Me.btnM.TabStop = False
        Me.btnM.Text = "M Series"
        Me.btnM.UseVisualStyleBackColor = True
        '
        'btnsamfs
        '
        Me.btnsamfs.BackColor = System.Drawing.Color.Transparent
        Me.btnsamfs.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnsamfs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnsamfs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnsamfs.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsamfs.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsamfs.ForeColor = System.Drawing.Color.Lime
        Me.btnsamfs.Location = New System.Drawing.Point(602, 502)
        Me.btnsamfs.Name = "btnsamfs"
        Me.btnsamfs.Size = New System.Drawing.Size(80, 27)
        Me.btnsamfs.TabIndex = 56
        Me.btnsamfs.Text = "Full Screen"
        Me.btnsamfs.UseVisualStyleBackColor = False
        Me.btnsamfs.Visible = False
        '
        'btnOISam
        '
        Me.btnOISam.BackColor = System.Drawing.Color.Transparent
        Me.btnOISam.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnOISam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOISam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOISam.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOISam.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOISam.ForeColor = System.Drawing.Color.Lime
        Me.btnOISam.Location = New System.Drawing.Point(493, 502)
        Me.btnOISam.Name = "btnOISam"
        Me.btnOISam.Size = New System.Drawing.Size(104, 27)
        Me.btnOISam.TabIndex = 57
        Me.btnOISam.Text = "Open This Image"
        Me.btnOISam.UseVisualStyleBackColor = False
        Me.btnOISam.Visible = False
        '
        'SamsungPanel
        '
        Me.SamsungPanel.BackgroundImage = My.Resources.Resources.panelBack3
        Me.SamsungPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SamsungPanel.Controls.Add(Me.btnOISam)
        Me.SamsungPanel.Controls.Add(Me.btnsamfs)
        Me.SamsungPanel.Controls.Add(Me.btnM)
        Me.SamsungPanel.Controls.Add(Me.btnsamU)
        Me.SamsungPanel.Controls.Add(Me.btnsamall)
        Me.SamsungPanel.Controls.Add(Me.BtnSamB)
        Me.SamsungPanel.Controls.Add(Me.BtnsamP)
        Me.SamsungPanel.Controls.Add(Me.btnSamJ)
        Me.SamsungPanel.Controls.Add(Me.btnsamZ)
        Me.SamsungPanel.Controls.Add(Me.btnsamC)
        Me.SamsungPanel.Controls.Add(Me.btne)
        Me.SamsungPanel.Controls.Add(Me.btnd)
        Me.SamsungPanel.Controls.Add(Me.PBSam)
        Me.SamsungPanel.Controls.Add(Me.p2)
        Me.SamsungPanel.Controls.Add(Me.p0)
        Me.SamsungPanel.Location = New System.Drawing.Point(120, 63)
        Me.SamsungPanel.Name = "SamsungPanel"
        Me.SamsungPanel.Size = New System.Drawing.Size(707, 544)
        Me.SamsungPanel.TabIndex = 54
        Me.SamsungPanel.Visible = False
        '
        'P2Sony
        '
        Me.P2Sony.BackgroundImage = My.Resources.Resources.panelBack3
        Me.P2Sony.Controls.Add(Me.lstbSony)
        Me.P2Sony.Location = New System.Drawing.Point(4, 89)
        Me.P2Sony.Name = "P2Sony"
        Me.P2Sony.Size = New System.Drawing.Size(159, 454)
        Me.P2Sony.TabIndex = 44
        '
        'lstbSony
        '
        Me.lstbSony.BackColor = System.Drawing.Color.Silver
        Me.lstbSony.FormattingEnabled = True
        Me.lstbSony.Location = New System.Drawing.Point(5, 4)
        Me.lstbSony.Name = "lstbSony"
        Me.lstbSony.Size = New System.Drawing.Size(148, 446)
        Me.lstbSony.TabIndex = 42
        '
        'PBSony
        '
        Me.PBSony.BackColor = System.Drawing.Color.Black
        Me.PBSony.ErrorImage = My.Resources.Resources.s1
        Me.PBSony.Image = My.Resources.Resources.sonyericsson
        Me.PBSony.InitialImage = My.Resources.Resources.s1
        Me.PBSony.Location = New System.Drawing.Point(163, 97)
        Me.PBSony.Name = "PBSony"
        Me.PBSony.Size = New System.Drawing.Size(538, 442)
        Me.PBSony.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSony.WaitOnLoad = True
        Me.PBSony.TabIndex = 45
        Me.PBSony.TabStop = False
        '
        'btnK
        '
        Me.btnK.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnK.Location = New System.Drawing.Point(4, 6)
        Me.btnK.Name = "btnK"
        Me.btnK.Size = New System.Drawing.Size(62, 25)
        Me.btnK.TabIndex = 46
        Me.btnK.Text = "K Series"
        Me.btnK.UseVisualStyleBackColor = True
        '
        'btnw
        '
        Me.btnw.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnw.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnw.Location = New System.Drawing.Point(67, 6)
        Me.btnw.Name = "btnw"
        Me.btnw.Size = New System.Drawing.Size(62, 25)
        Me.btnw.TabIndex = 47
        Me.btnw.Text = "W Series"
        Me.btnw.UseVisualStyleBackColor = True
        '
        'btnc
        '
        Me.btnc.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnc.Location = New System.Drawing.Point(130, 6)
        Me.btnc.Name = "btnc"
        Me.btnc.Size = New System.Drawing.Size(62, 25)
        Me.btnc.TabIndex = 48
        Me.btnc.Text = "C Series"
        Me.btnc.UseVisualStyleBackColor = True
        '
        'btnz
        '
        Me.btnz.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnz.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnz.Location = New System.Drawing.Point(193, 6)
        Me.btnz.Name = "btnz"
        Me.btnz.Size = New System.Drawing.Size(62, 25)
        Me.btnz.TabIndex = 49
        Me.btnz.Text = "Z Series"
        Me.btnz.UseVisualStyleBackColor = True
        '
        'btnj
        '
        Me.btnj.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnj.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnj.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnj.Location = New System.Drawing.Point(256, 6)
        Me.btnj.Name = "btnj"
        Me.btnj.Size = New System.Drawing.Size(62, 25)
        Me.btnj.TabIndex = 50
        Me.btnj.Text = "J Series"
        Me.btnj.UseVisualStyleBackColor = True
        '
        'btnp
        '
        Me.btnp.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnp.Location = New System.Drawing.Point(319, 6)
        Me.btnp.Name = "btnp"
        Me.btnp.Size = New System.Drawing.Size(62, 25)
        Me.btnp.TabIndex = 51
        Me.btnp.Text = "P Series"
        Me.btnp.UseVisualStyleBackColor = True
        '
        'btns
        '
        Me.btns.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btns.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btns.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btns.Location = New System.Drawing.Point(382, 6)
        Me.btns.Name = "btns"
        Me.btns.Size = New System.Drawing.Size(62, 25)
        Me.btns.TabIndex = 52
        Me.btns.Text = "S Series"
        Me.btns.UseVisualStyleBackColor = True
        '
        'btnallSony
        '
        Me.btnallSony.BackColor = System.Drawing.Color.Transparent
        Me.btnallSony.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnallSony.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnallSony.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnallSony.Location = New System.Drawing.Point(511, 5)
        Me.btnallSony.Name = "btnallSony"
        Me.btnallSony.Size = New System.Drawing.Size(190, 25)
        Me.btnallSony.TabIndex = 53
        Me.btnallSony.Text = "All Available"
        Me.btnallSony.UseVisualStyleBackColor = False
        '
        'btnFSSony
        '
        Me.btnFSSony.BackColor = System.Drawing.Color.Transparent
        Me.btnFSSony.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnFSSony.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFSSony.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFSSony.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnFSSony.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFSSony.ForeColor = System.Drawing.Color.Lime
        Me.btnFSSony.Location = New System.Drawing.Point(602, 493)
        Me.btnFSSony.Name = "btnFSSony"
        Me.btnFSSony.Size = New System.Drawing.Size(80, 27)
        Me.btnFSSony.TabIndex = 54
        Me.btnFSSony.Text = "Full Screen"
        Me.btnFSSony.UseVisualStyleBackColor = False
        Me.btnFSSony.Visible = False
        '
        'btnOISony
        '
        Me.btnOISony.BackColor = System.Drawing.Color.Transparent
        Me.btnOISony.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnOISony.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOISony.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOISony.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOISony.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOISony.ForeColor = System.Drawing.Color.Lime
        Me.btnOISony.Location = New System.Drawing.Point(491, 493)
        Me.btnOISony.Name = "btnOISony"
        Me.btnOISony.Size = New System.Drawing.Size(104, 27)
        Me.btnOISony.TabIndex = 55
        Me.btnOISony.Text = "Open This Image"
        Me.btnOISony.UseVisualStyleBackColor = False
        Me.btnOISony.Visible = False
        '
        'btnT
        '
        Me.btnT.BackgroundImage = My.Resources.Resources.panelBack3
        Me.btnT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnT.Location = New System.Drawing.Point(445, 5)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(62, 25)
        Me.btnT.TabIndex = 56
        Me.btnT.Text = "T Series"
        Me.btnT.UseVisualStyleBackColor = True
        '
        'P1Sony
        '
        Me.P1Sony.BackgroundImage = My.Resources.Resources.Panelback
        Me.P1Sony.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1Sony.Controls.Add(Me.PictureBox9)
        Me.P1Sony.Controls.Add(Me.P3Sony)
        Me.P1Sony.Controls.Add(Me.btnSonySearch)
        Me.P1Sony.Controls.Add(Me.lbl0)
        Me.P1Sony.Controls.Add(Me.lbl)
        Me.P1Sony.Controls.Add(Me.TBKeywordSony)
        Me.P1Sony.Controls.Add(Me.CBProblemSony)
        Me.P1Sony.Location = New System.Drawing.Point(4, 36)
        Me.P1Sony.Name = "P1Sony"
        Me.P1Sony.Size = New System.Drawing.Size(697, 55)
        Me.P1Sony.TabIndex = 41
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = My.Resources.Resources.sonyLOGO1
        Me.PictureBox9.Location = New System.Drawing.Point(582, 1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(81, 51)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 45
        Me.PictureBox9.TabStop = False
        '
        'P3Sony
        '
        Me.P3Sony.BackgroundImage = My.Resources.Resources.panelBack3
        Me.P3Sony.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P3Sony.Controls.Add(Me.lbl4)
        Me.P3Sony.Controls.Add(Me.CBSelModSony)
        Me.P3Sony.Location = New System.Drawing.Point(311, 3)
        Me.P3Sony.Name = "P3Sony"
        Me.P3Sony.Size = New System.Drawing.Size(179, 49)
        Me.P3Sony.TabIndex = 44
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.BackColor = System.Drawing.Color.Transparent
        Me.lbl4.ForeColor = System.Drawing.Color.White
        Me.lbl4.Location = New System.Drawing.Point(4, 17)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(59, 13)
        Me.lbl4.TabIndex = 31
        Me.lbl4.Text = "Set Model"
        '
        'CBSelModSony
        '
        Me.CBSelModSony.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBSelModSony.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBSelModSony.DropDownHeight = 120
        Me.CBSelModSony.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSelModSony.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBSelModSony.FormattingEnabled = True
        Me.CBSelModSony.IntegralHeight = False
        Me.CBSelModSony.Location = New System.Drawing.Point(64, 13)
        Me.CBSelModSony.Name = "CBSelModSony"
        Me.CBSelModSony.Size = New System.Drawing.Size(111, 21)
        Me.CBSelModSony.Sorted = True
        Me.CBSelModSony.TabIndex = 30
        '
        'btnSonySearch
        '
        Me.btnSonySearch.BackColor = System.Drawing.Color.Transparent
        Me.btnSonySearch.BackgroundImage = My.Resources.Resources.search
        Me.btnSonySearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSonySearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSonySearch.Location = New System.Drawing.Point(491, 4)
        Me.btnSonySearch.Name = "btnSonySearch"
        Me.btnSonySearch.Size = New System.Drawing.Size(58, 44)
        Me.btnSonySearch.TabIndex = 29
        Me.btnSonySearch.UseVisualStyleBackColor = False
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.BackColor = System.Drawing.Color.Transparent
        Me.lbl0.ForeColor = System.Drawing.Color.White
        Me.lbl0.Location = New System.Drawing.Point(5, 31)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(101, 13)
        Me.lbl0.TabIndex = 28
        Me.lbl0.Text = "Search By Problem"
        '
        'lbl
        '
        Me.lbl.AutoSize = True
        Me.lbl.BackColor = System.Drawing.Color.Transparent
        Me.lbl.ForeColor = System.Drawing.Color.White
        Me.lbl.Location = New System.Drawing.Point(3, 8)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(103, 13)
        Me.lbl.TabIndex = 27
        Me.lbl.Text = "Search By Keyword"
        '
        'TBKeywordSony
        '
        Me.TBKeywordSony.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBKeywordSony.Location = New System.Drawing.Point(108, 4)
        Me.TBKeywordSony.Name = "TBKeywordSony"
        Me.TBKeywordSony.Size = New System.Drawing.Size(202, 22)
        Me.TBKeywordSony.TabIndex = 23
        '
        'CBProblemSony
        '
        Me.CBProblemSony.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBProblemSony.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBProblemSony.DropDownHeight = 120
        Me.CBProblemSony.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBProblemSony.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBProblemSony.FormattingEnabled = True
        Me.CBProblemSony.IntegralHeight = False
        Me.CBProblemSony.Items.AddRange(New Object() {"Bluetooth", "Buzzer", "Camera", "Charge", "Charging", "Display", "Display Light", "Earepice", "Keypad", "Keys", "Light", "Memory Card", "Mic", "MMC", "Network", "Short", "Sound", "Speaker"})
        Me.CBProblemSony.Location = New System.Drawing.Point(108, 29)
        Me.CBProblemSony.Name = "CBProblemSony"
        Me.CBProblemSony.Size = New System.Drawing.Size(202, 21)
        Me.CBProblemSony.Sorted = True
        Me.CBProblemSony.TabIndex = 26
        '
        'SonyPanel
        '
        Me.SonyPanel.BackgroundImage = My.Resources.Resources.Panelback
        Me.SonyPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SonyPanel.Controls.Add(Me.P1Sony)
        Me.SonyPanel.Controls.Add(Me.btnT)
        Me.SonyPanel.Controls.Add(Me.btnOISony)
        Me.SonyPanel.Controls.Add(Me.btnFSSony)
        Me.SonyPanel.Controls.Add(Me.btnallSony)
        Me.SonyPanel.Controls.Add(Me.btns)
        Me.SonyPanel.Controls.Add(Me.btnp)
        Me.SonyPanel.Controls.Add(Me.btnj)
        Me.SonyPanel.Controls.Add(Me.btnz)
        Me.SonyPanel.Controls.Add(Me.btnc)
        Me.SonyPanel.Controls.Add(Me.btnw)
        Me.SonyPanel.Controls.Add(Me.btnK)
        Me.SonyPanel.Controls.Add(Me.PBSony)
        Me.SonyPanel.Controls.Add(Me.P2Sony)
        Me.SonyPanel.Location = New System.Drawing.Point(120, 63)
        Me.SonyPanel.Name = "SonyPanel"
        Me.SonyPanel.Size = New System.Drawing.Size(707, 544)
        Me.SonyPanel.TabIndex = 46
        Me.SonyPanel.Visible = False
        '
        'btn1x
        '
        Me.btn1x.BackColor = System.Drawing.Color.Transparent
        Me.btn1x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn1x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn1x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1x.ForeColor = System.Drawing.Color.Lime
        Me.btn1x.Location = New System.Drawing.Point(4, 5)
        Me.btn1x.Name = "btn1x"
        Me.btn1x.Size = New System.Drawing.Size(42, 27)
        Me.btn1x.TabIndex = 28
        Me.btn1x.Text = "1xx"
        Me.btn1x.UseVisualStyleBackColor = False
        '
        'btn2x
        '
        Me.btn2x.BackColor = System.Drawing.Color.Transparent
        Me.btn2x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn2x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn2x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn2x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2x.ForeColor = System.Drawing.Color.Lime
        Me.btn2x.Location = New System.Drawing.Point(47, 5)
        Me.btn2x.Name = "btn2x"
        Me.btn2x.Size = New System.Drawing.Size(42, 27)
        Me.btn2x.TabIndex = 29
        Me.btn2x.Text = "2xx"
        Me.btn2x.UseVisualStyleBackColor = False
        '
        'btn3x
        '
        Me.btn3x.BackColor = System.Drawing.Color.Transparent
        Me.btn3x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn3x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn3x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn3x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3x.ForeColor = System.Drawing.Color.Lime
        Me.btn3x.Location = New System.Drawing.Point(90, 5)
        Me.btn3x.Name = "btn3x"
        Me.btn3x.Size = New System.Drawing.Size(42, 27)
        Me.btn3x.TabIndex = 30
        Me.btn3x.Text = "3xx"
        Me.btn3x.UseVisualStyleBackColor = False
        '
        'btn4x
        '
        Me.btn4x.BackColor = System.Drawing.Color.Transparent
        Me.btn4x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn4x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn4x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn4x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4x.ForeColor = System.Drawing.Color.Lime
        Me.btn4x.Location = New System.Drawing.Point(133, 5)
        Me.btn4x.Name = "btn4x"
        Me.btn4x.Size = New System.Drawing.Size(42, 27)
        Me.btn4x.TabIndex = 31
        Me.btn4x.Text = "4xx"
        Me.btn4x.UseVisualStyleBackColor = False
        '
        'btn5x
        '
        Me.btn5x.BackColor = System.Drawing.Color.Transparent
        Me.btn5x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn5x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn5x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn5x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5x.ForeColor = System.Drawing.Color.Lime
        Me.btn5x.Location = New System.Drawing.Point(176, 5)
        Me.btn5x.Name = "btn5x"
        Me.btn5x.Size = New System.Drawing.Size(42, 27)
        Me.btn5x.TabIndex = 32
        Me.btn5x.Text = "5xx"
        Me.btn5x.UseVisualStyleBackColor = False
        '
        'btn6x
        '
        Me.btn6x.BackColor = System.Drawing.Color.Transparent
        Me.btn6x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn6x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn6x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn6x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6x.ForeColor = System.Drawing.Color.Lime
        Me.btn6x.Location = New System.Drawing.Point(219, 5)
        Me.btn6x.Name = "btn6x"
        Me.btn6x.Size = New System.Drawing.Size(42, 27)
        Me.btn6x.TabIndex = 33
        Me.btn6x.Text = "6xx"
        Me.btn6x.UseVisualStyleBackColor = False
        '
        'btn7x
        '
        Me.btn7x.BackColor = System.Drawing.Color.Transparent
        Me.btn7x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn7x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn7x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn7x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7x.ForeColor = System.Drawing.Color.Lime
        Me.btn7x.Location = New System.Drawing.Point(262, 5)
        Me.btn7x.Name = "btn7x"
        Me.btn7x.Size = New System.Drawing.Size(42, 27)
        Me.btn7x.TabIndex = 34
        Me.btn7x.Text = "7xx"
        Me.btn7x.UseVisualStyleBackColor = False
        '
        'btn8x
        '
        Me.btn8x.BackColor = System.Drawing.Color.Transparent
        Me.btn8x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn8x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn8x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn8x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8x.ForeColor = System.Drawing.Color.Lime
        Me.btn8x.Location = New System.Drawing.Point(305, 5)
        Me.btn8x.Name = "btn8x"
        Me.btn8x.Size = New System.Drawing.Size(42, 27)
        Me.btn8x.TabIndex = 35
        Me.btn8x.Text = "8xx"
        Me.btn8x.UseVisualStyleBackColor = False
        '
        'btn9x
        '
        Me.btn9x.BackColor = System.Drawing.Color.Transparent
        Me.btn9x.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btn9x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn9x.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn9x.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9x.ForeColor = System.Drawing.Color.Lime
        Me.btn9x.Location = New System.Drawing.Point(348, 5)
        Me.btn9x.Name = "btn9x"
        Me.btn9x.Size = New System.Drawing.Size(42, 27)
        Me.btn9x.TabIndex = 36
        Me.btn9x.Text = "9xx"
        Me.btn9x.UseVisualStyleBackColor = False
        '
        'btnnx
        '
        Me.btnnx.BackColor = System.Drawing.Color.Transparent
        Me.btnnx.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnnx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnnx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnnx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnnx.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnx.ForeColor = System.Drawing.Color.Lime
        Me.btnnx.Location = New System.Drawing.Point(391, 5)
        Me.btnnx.Name = "btnnx"
        Me.btnnx.Size = New System.Drawing.Size(42, 27)
        Me.btnnx.TabIndex = 37
        Me.btnnx.Text = "N xx"
        Me.btnnx.UseVisualStyleBackColor = False
        '
        'btnex
        '
        Me.btnex.BackColor = System.Drawing.Color.Transparent
        Me.btnex.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnex.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnex.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnex.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnex.ForeColor = System.Drawing.Color.Lime
        Me.btnex.Location = New System.Drawing.Point(434, 5)
        Me.btnex.Name = "btnex"
        Me.btnex.Size = New System.Drawing.Size(42, 27)
        Me.btnex.TabIndex = 38
        Me.btnex.Text = "E xx"
        Me.btnex.UseVisualStyleBackColor = False
        '
        'btnAllN
        '
        Me.btnAllN.BackColor = System.Drawing.Color.Transparent
        Me.btnAllN.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnAllN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAllN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAllN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAllN.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllN.ForeColor = System.Drawing.Color.Lime
        Me.btnAllN.Location = New System.Drawing.Point(477, 5)
        Me.btnAllN.Name = "btnAllN"
        Me.btnAllN.Size = New System.Drawing.Size(223, 27)
        Me.btnAllN.TabIndex = 40
        Me.btnAllN.Text = "All Available"
        Me.btnAllN.UseVisualStyleBackColor = False
        '
        'NokiaP2
        '
        Me.NokiaP2.BackgroundImage = My.Resources.Resources.panelBack3
        Me.NokiaP2.Controls.Add(Me.lstbNokia)
        Me.NokiaP2.Location = New System.Drawing.Point(4, 89)
        Me.NokiaP2.Name = "NokiaP2"
        Me.NokiaP2.Size = New System.Drawing.Size(159, 454)
        Me.NokiaP2.TabIndex = 44
        '
        'lstbNokia
        '
        Me.lstbNokia.BackColor = System.Drawing.Color.Silver
        Me.lstbNokia.ForeColor = System.Drawing.Color.Black
        Me.lstbNokia.FormattingEnabled = True
        Me.lstbNokia.Location = New System.Drawing.Point(5, 4)
        Me.lstbNokia.Name = "lstbNokia"
        Me.lstbNokia.Size = New System.Drawing.Size(148, 446)
        Me.lstbNokia.TabIndex = 42
        '
        'NokiaSP
        '
        Me.NokiaSP.BackgroundImage = My.Resources.Resources.Panelback
        Me.NokiaSP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NokiaSP.Controls.Add(Me.PictureBox8)
        Me.NokiaSP.Controls.Add(Me.NokiaSP2)
        Me.NokiaSP.Controls.Add(Me.btnNokiaSearch)
        Me.NokiaSP.Controls.Add(Me.lblNokia2)
        Me.NokiaSP.Controls.Add(Me.lblNokia1)
        Me.NokiaSP.Controls.Add(Me.TBKeywordNokia)
        Me.NokiaSP.Controls.Add(Me.CBProblemNokia)
        Me.NokiaSP.Location = New System.Drawing.Point(4, 36)
        Me.NokiaSP.Name = "NokiaSP"
        Me.NokiaSP.Size = New System.Drawing.Size(696, 55)
        Me.NokiaSP.TabIndex = 41
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = My.Resources.Resources.nokia
        Me.PictureBox8.Location = New System.Drawing.Point(561, 11)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(130, 31)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 45
        Me.PictureBox8.TabStop = False
        '
        'NokiaSP2
        '
        Me.NokiaSP2.BackgroundImage = My.Resources.Resources.panelBack3
        Me.NokiaSP2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NokiaSP2.Controls.Add(Me.lblNokia3)
        Me.NokiaSP2.Controls.Add(Me.CBSelModNokia)
        Me.NokiaSP2.Location = New System.Drawing.Point(312, 3)
        Me.NokiaSP2.Name = "NokiaSP2"
        Me.NokiaSP2.Size = New System.Drawing.Size(184, 49)
        Me.NokiaSP2.TabIndex = 44
        '
        'lblNokia3
        '
        Me.lblNokia3.AutoSize = True
        Me.lblNokia3.BackColor = System.Drawing.Color.Transparent
        Me.lblNokia3.ForeColor = System.Drawing.Color.White
        Me.lblNokia3.Location = New System.Drawing.Point(4, 17)
        Me.lblNokia3.Name = "lblNokia3"
        Me.lblNokia3.Size = New System.Drawing.Size(59, 13)
        Me.lblNokia3.TabIndex = 31
        Me.lblNokia3.Text = "Set Model"
        '
        'CBSelModNokia
        '
        Me.CBSelModNokia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBSelModNokia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBSelModNokia.DropDownHeight = 120
        Me.CBSelModNokia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSelModNokia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBSelModNokia.FormattingEnabled = True
        Me.CBSelModNokia.IntegralHeight = False
        Me.CBSelModNokia.Location = New System.Drawing.Point(67, 13)
        Me.CBSelModNokia.Name = "CBSelModNokia"
        Me.CBSelModNokia.Size = New System.Drawing.Size(111, 21)
        Me.CBSelModNokia.Sorted = True
        Me.CBSelModNokia.TabIndex = 30
        '
        'btnNokiaSearch
        '
        Me.btnNokiaSearch.BackColor = System.Drawing.Color.Transparent
        Me.btnNokiaSearch.BackgroundImage = My.Resources.Resources.search
        Me.btnNokiaSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNokiaSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNokiaSearch.Location = New System.Drawing.Point(498, 4)
        Me.btnNokiaSearch.Name = "btnNokiaSearch"
        Me.btnNokiaSearch.Size = New System.Drawing.Size(58, 44)
        Me.btnNokiaSearch.TabIndex = 29
        Me.btnNokiaSearch.UseVisualStyleBackColor = False
        '
        'lblNokia2
        '
        Me.lblNokia2.AutoSize = True
        Me.lblNokia2.BackColor = System.Drawing.Color.Transparent
        Me.lblNokia2.ForeColor = System.Drawing.Color.White
        Me.lblNokia2.Location = New System.Drawing.Point(5, 31)
        Me.lblNokia2.Name = "lblNokia2"
        Me.lblNokia2.Size = New System.Drawing.Size(101, 13)
        Me.lblNokia2.TabIndex = 28
        Me.lblNokia2.Text = "Search By Problem"
        '
        'lblNokia1
        '
        Me.lblNokia1.AutoSize = True
        Me.lblNokia1.BackColor = System.Drawing.Color.Transparent
        Me.lblNokia1.ForeColor = System.Drawing.Color.White
        Me.lblNokia1.Location = New System.Drawing.Point(3, 8)
        Me.lblNokia1.Name = "lblNokia1"
        Me.lblNokia1.Size = New System.Drawing.Size(103, 13)
        Me.lblNokia1.TabIndex = 27
        Me.lblNokia1.Text = "Search By Keyword"
        '
        'TBKeywordNokia
        '
        Me.TBKeywordNokia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TBKeywordNokia.Location = New System.Drawing.Point(108, 4)
        Me.TBKeywordNokia.Name = "TBKeywordNokia"
        Me.TBKeywordNokia.Size = New System.Drawing.Size(202, 22)
        Me.TBKeywordNokia.TabIndex = 23
        '
        'CBProblemNokia
        '
        Me.CBProblemNokia.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CBProblemNokia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBProblemNokia.DropDownHeight = 120
        Me.CBProblemNokia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBProblemNokia.Enabled = False
        Me.CBProblemNokia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CBProblemNokia.FormattingEnabled = True
        Me.CBProblemNokia.IntegralHeight = False
        Me.CBProblemNokia.Items.AddRange(New Object() {"Bluetooth", "Buzzer", "Camera", "Charge", "Charging", "Display", "Display Light", "Earepice", "Keypad", "Keys", "Light", "Local Mode", "LocalMode", "Memory Card", "Mic", "MMC", "Network", "Short", "Sound", "Speaker", "Test Mode", "Testmode"})
        Me.CBProblemNokia.Location = New System.Drawing.Point(108, 29)
        Me.CBProblemNokia.Name = "CBProblemNokia"
        Me.CBProblemNokia.Size = New System.Drawing.Size(202, 21)
        Me.CBProblemNokia.Sorted = True
        Me.CBProblemNokia.TabIndex = 26
        '
        'PBNokia
        '
        Me.PBNokia.BackColor = System.Drawing.Color.Black
        Me.PBNokia.ErrorImage = My.Resources.Resources.s1
        Me.PBNokia.Image = My.Resources.Resources.nokiamobile
        Me.PBNokia.InitialImage = My.Resources.Resources.s1
        Me.PBNokia.Location = New System.Drawing.Point(163, 97)
        Me.PBNokia.Name = "PBNokia"
        Me.PBNokia.Size = New System.Drawing.Size(538, 442)
        Me.PBNokia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBNokia.WaitOnLoad = True
        Me.PBNokia.TabIndex = 45
        Me.PBNokia.TabStop = False
        '
        'btnFSNokia
        '
        Me.btnFSNokia.BackColor = System.Drawing.Color.Transparent
        Me.btnFSNokia.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnFSNokia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFSNokia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFSNokia.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnFSNokia.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFSNokia.ForeColor = System.Drawing.Color.Lime
        Me.btnFSNokia.Location = New System.Drawing.Point(609, 502)
        Me.btnFSNokia.Name = "btnFSNokia"
        Me.btnFSNokia.Size = New System.Drawing.Size(80, 27)
        Me.btnFSNokia.TabIndex = 46
        Me.btnFSNokia.Text = "Full Screen"
        Me.btnFSNokia.UseVisualStyleBackColor = False
        Me.btnFSNokia.Visible = False
        '
        'btnOINokia
        '
        Me.btnOINokia.BackColor = System.Drawing.Color.Transparent
        Me.btnOINokia.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.btnOINokia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOINokia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOINokia.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOINokia.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOINokia.ForeColor = System.Drawing.Color.Lime
        Me.btnOINokia.Location = New System.Drawing.Point(498, 502)
        Me.btnOINokia.Name = "btnOINokia"
        Me.btnOINokia.Size = New System.Drawing.Size(104, 27)
        Me.btnOINokia.TabIndex = 47
        Me.btnOINokia.Text = "Open This Image"
        Me.btnOINokia.UseVisualStyleBackColor = False
        Me.btnOINokia.Visible = False
        '
        'NokiaPanel
        '
        Me.NokiaPanel.BackgroundImage = My.Resources.Resources.Panelback
        Me.NokiaPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NokiaPanel.Controls.Add(Me.btnOINokia)
        Me.NokiaPanel.Controls.Add(Me.btnFSNokia)
        Me.NokiaPanel.Controls.Add(Me.PBNokia)
        Me.NokiaPanel.Controls.Add(Me.NokiaSP)
        Me.NokiaPanel.Controls.Add(Me.NokiaP2)
        Me.NokiaPanel.Controls.Add(Me.btnAllN)
        Me.NokiaPanel.Controls.Add(Me.btnex)
        Me.NokiaPanel.Controls.Add(Me.btnnx)
        Me.NokiaPanel.Controls.Add(Me.btn9x)
        Me.NokiaPanel.Controls.Add(Me.btn8x)
        Me.NokiaPanel.Controls.Add(Me.btn7x)
        Me.NokiaPanel.Controls.Add(Me.btn6x)
        Me.NokiaPanel.Controls.Add(Me.btn5x)
        Me.NokiaPanel.Controls.Add(Me.btn4x)
        Me.NokiaPanel.Controls.Add(Me.btn3x)
        Me.NokiaPanel.Controls.Add(Me.btn2x)
        Me.NokiaPanel.Controls.Add(Me.btn1x)
        Me.NokiaPanel.Location = New System.Drawing.Point(120, 63)
        Me.NokiaPanel.Name = "NokiaPanel"
        Me.NokiaPanel.Size = New System.Drawing.Size(707, 544)
        Me.NokiaPanel.TabIndex = 29
        Me.NokiaPanel.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(516, 503)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(176, 30)
        Me.LinkLabel2.TabIndex = 0
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Check Updates..."
        '
        'UserPanel
        '
        Me.UserPanel.BackgroundImage = My.Resources.Resources.sss
        Me.UserPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserPanel.Controls.Add(Me.LinkLabel3)
        Me.UserPanel.Controls.Add(Me.PictureBox5)
        Me.UserPanel.Controls.Add(Me.PictureBox1)
        Me.UserPanel.Controls.Add(Me.LinkLabel2)
        Me.UserPanel.ForeColor = System.Drawing.Color.Red
        Me.UserPanel.Location = New System.Drawing.Point(120, 62)
        Me.UserPanel.Name = "UserPanel"
        Me.UserPanel.Size = New System.Drawing.Size(707, 544)
        Me.UserPanel.TabIndex = 59
        Me.UserPanel.Visible = False
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LinkLabel3.Location = New System.Drawing.Point(8, 508)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(217, 30)
        Me.LinkLabel3.TabIndex = 2
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "www.zenvivex.com"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources._2logos
        Me.PictureBox5.Location = New System.Drawing.Point(14, 87)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(688, 407)
        Me.PictureBox5.TabIndex = 12
        Me.PictureBox5.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources._1logos
        Me.PictureBox1.Location = New System.Drawing.Point(148, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(430, 42)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PPCPanel
        '
        Me.PPCPanel.BackgroundImage = My.Resources.Resources.Panelback
        Me.PPCPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PPCPanel.Controls.Add(Me.Button3)
        Me.PPCPanel.Controls.Add(Me.MPlayer)
        Me.PPCPanel.Location = New System.Drawing.Point(120, 63)
        Me.PPCPanel.Name = "PPCPanel"
        Me.PPCPanel.Size = New System.Drawing.Size(707, 544)
        Me.PPCPanel.TabIndex = 57
        Me.PPCPanel.Visible = False
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.ButtonEnable
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(7, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 37)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Open"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'MPlayer
        '
        Me.MPlayer.Enabled = True
        Me.MPlayer.Location = New System.Drawing.Point(0, -5)
        Me.MPlayer.Name = "MPlayer"
        Me.MPlayer.OcxState = CType(resources.GetObject("MPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MPlayer.Size = New System.Drawing.Size(707, 549)
        Me.MPlayer.TabIndex = 2
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.BackgroundImage = My.Resources.Resources.statusbar
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Location = New System.Drawing.Point(-39, 403)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(152, 37)
        Me.Panel14.TabIndex = 65
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 593)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Label16"
        Me.Label16.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.panelBack3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(837, 619)
        Me.Controls.Add(Me.PPCPanel)
        Me.Controls.Add(Me.ChinaPanel)
        Me.Controls.Add(Me.UserPanel)
        Me.Controls.Add(Me.SamsungPanel)
        Me.Controls.Add(Me.NokiaPanel)
        Me.Controls.Add(Me.SonyPanel)
        Me.Controls.Add(Me.LGPanel)
        Me.Controls.Add(Me.MotorolaPanel)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.btn_ppc)
        Me.Controls.Add(Me.btn_user)
        Me.Controls.Add(Me.btn_china)
        Me.Controls.Add(Me.btn_RIM)
        Me.Controls.Add(Me.btn_iphone)
        Me.Controls.Add(Me.btn_Mot)
        Me.Controls.Add(Me.Btn_LG)
        Me.Controls.Add(Me.btn_sam)
        Me.Controls.Add(Me.btn_sony)
        Me.Controls.Add(Me.btn_nokia)
        Me.Controls.Add(Me.lblFS)
        Me.Controls.Add(Me.PBorder)
        Me.Controls.Add(Me.lblmotFilter)
        Me.Controls.Add(Me.lbllgfilter)
        Me.Controls.Add(Me.lblsamfilter)
        Me.Controls.Add(Me.lblsonyfilter)
        Me.Controls.Add(Me.lblnokiafilter)
        Me.Controls.Add(Me.pbSidePanel)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZenviVex's Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.pbSidePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBorder.ResumeLayout(False)
        Me.ChinaPanel.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.pmot3.ResumeLayout(False)
        CType(Me.PBMot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pmot2.ResumeLayout(False)
        Me.pmot2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pmot1.ResumeLayout(False)
        Me.pmot1.PerformLayout()
        Me.MotorolaPanel.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.p1lg.ResumeLayout(False)
        Me.p1lg.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p2lg.ResumeLayout(False)
        Me.p2lg.PerformLayout()
        CType(Me.PBLG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LGPanel.ResumeLayout(False)
        Me.p0.ResumeLayout(False)
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        CType(Me.PBSam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SamsungPanel.ResumeLayout(False)
        Me.P2Sony.ResumeLayout(False)
        CType(Me.PBSony, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1Sony.ResumeLayout(False)
        Me.P1Sony.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3Sony.ResumeLayout(False)
        Me.P3Sony.PerformLayout()
        Me.SonyPanel.ResumeLayout(False)
        Me.NokiaP2.ResumeLayout(False)
        Me.NokiaSP.ResumeLayout(False)
        Me.NokiaSP.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NokiaSP2.ResumeLayout(False)
        Me.NokiaSP2.PerformLayout()
        CType(Me.PBNokia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NokiaPanel.ResumeLayout(False)
        Me.UserPanel.ResumeLayout(False)
        Me.UserPanel.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PPCPanel.ResumeLayout(False)
        CType(Me.MPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
