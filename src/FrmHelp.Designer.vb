<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHelp
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHelp))
        Me.btnOk = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.HelpPolicy = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.HelpTag = New System.Windows.Forms.TabPage
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.HelpReload = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.HelpSave = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblSaveHelp = New System.Windows.Forms.Label
        Me.HelpDraw = New System.Windows.Forms.TabPage
        Me.PnlDrawHelp = New System.Windows.Forms.Panel
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblPenHelp9 = New System.Windows.Forms.Label
        Me.lblPenSize = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblPenHelp5 = New System.Windows.Forms.Label
        Me.lblPenHelp3 = New System.Windows.Forms.Label
        Me.lblPenHelp2 = New System.Windows.Forms.Label
        Me.lblMoji = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblLine = New System.Windows.Forms.Label
        Me.lblSquare = New System.Windows.Forms.Label
        Me.lblPen = New System.Windows.Forms.Label
        Me.lblDrawHelp2 = New System.Windows.Forms.Label
        Me.lblDrawHelp = New System.Windows.Forms.Label
        Me.HelpContents = New System.Windows.Forms.TabPage
        Me.Label117 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblSubTitle = New System.Windows.Forms.Label
        Me.TabHelp = New System.Windows.Forms.TabControl
        Me.HelpOverview = New System.Windows.Forms.TabPage
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.HelpSearch = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.HelpOther = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pctG_SelColor = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.pctLine = New System.Windows.Forms.PictureBox
        Me.pctSquare = New System.Windows.Forms.PictureBox
        Me.pctMoji = New System.Windows.Forms.PictureBox
        Me.pctErase = New System.Windows.Forms.PictureBox
        Me.pctPen = New System.Windows.Forms.PictureBox
        Me.pctBtnSaveSet = New System.Windows.Forms.PictureBox
        Me.pctBtnPdfSave = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.pctBtnReload = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.pctBtnTag = New System.Windows.Forms.PictureBox
        Me.pctBtnHelp = New System.Windows.Forms.PictureBox
        Me.pctBtnExit = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.TabPage1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.HelpPolicy.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.HelpTag.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.HelpReload.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.HelpSave.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.HelpDraw.SuspendLayout()
        Me.PnlDrawHelp.SuspendLayout()
        Me.HelpContents.SuspendLayout()
        Me.TabHelp.SuspendLayout()
        Me.HelpOverview.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.HelpSearch.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.HelpOther.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctG_SelColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctSquare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctMoji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctErase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnSaveSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnPdfSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnReload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnTag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(754, 520)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 27)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "閉じる"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(138, 138)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 12)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "[直線]"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(90, 138)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(37, 12)
        Me.Label72.TabIndex = 74
        Me.Label72.Text = "[四角]"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(41, 138)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(32, 12)
        Me.Label73.TabIndex = 73
        Me.Label73.Text = "[ペン]"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label74.Location = New System.Drawing.Point(138, 193)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(55, 12)
        Me.Label74.TabIndex = 68
        Me.Label74.Text = "[線の太さ]"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox7.Location = New System.Drawing.Point(138, 210)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox7.TabIndex = 66
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(22, 38)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(51, 12)
        Me.Label75.TabIndex = 6
        Me.Label75.Text = "機　　能："
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(32, 59)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(206, 12)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "作成するPDFに文字や図形を追加します。"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(12, 9)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(64, 15)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "【らくがき】"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(376, 354)
        Me.TabPage1.TabIndex = 8
        Me.TabPage1.Text = "目次"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(370, 348)
        Me.Panel7.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(210, 189)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Ver 1.0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(94, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(164, 48)
        Me.Label14.TabIndex = 77
        Me.Label14.Text = "INCLIP"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(20, 27)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(217, 16)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "ホームページクリッピングシステム"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(376, 354)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "らくがき"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Controls.Add(Me.Label21)
        Me.Panel8.Controls.Add(Me.Label22)
        Me.Panel8.Controls.Add(Me.Label24)
        Me.Panel8.Controls.Add(Me.PictureBox7)
        Me.Panel8.Controls.Add(Me.Label37)
        Me.Panel8.Controls.Add(Me.PictureBox9)
        Me.Panel8.Controls.Add(Me.ComboBox4)
        Me.Panel8.Controls.Add(Me.PictureBox11)
        Me.Panel8.Controls.Add(Me.PictureBox16)
        Me.Panel8.Controls.Add(Me.PictureBox17)
        Me.Panel8.Controls.Add(Me.PictureBox18)
        Me.Panel8.Controls.Add(Me.Label38)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(370, 348)
        Me.Panel8.TabIndex = 12
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(246, 138)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 12)
        Me.Label16.TabIndex = 79
        Me.Label16.Text = "[文字]"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(186, 138)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = "[消しゴム]"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(42, 207)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 12)
        Me.Label18.TabIndex = 77
        Me.Label18.Text = "[カラーパレット]"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(32, 85)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(303, 12)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "以下のアイコンをクリックすると、ツール毎の説明が表示されます。"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(138, 138)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 12)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "[直線]"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(90, 138)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(37, 12)
        Me.Label22.TabIndex = 74
        Me.Label22.Text = "[四角]"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(41, 138)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 12)
        Me.Label24.TabIndex = 73
        Me.Label24.Text = "[ペン]"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(130, 207)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 12)
        Me.Label37.TabIndex = 68
        Me.Label37.Text = "[線の太さ]"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox4.Location = New System.Drawing.Point(130, 224)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox4.TabIndex = 66
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(32, 59)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(206, 12)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "作成するPDFに文字や図形を追加します。"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 15)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "【らくがき】"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Panel9)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(376, 354)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.Text = "ペン"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel9.Controls.Add(Me.Label43)
        Me.Panel9.Controls.Add(Me.Label44)
        Me.Panel9.Controls.Add(Me.Label45)
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.Label47)
        Me.Panel9.Controls.Add(Me.ComboBox5)
        Me.Panel9.Controls.Add(Me.PictureBox19)
        Me.Panel9.Controls.Add(Me.PictureBox20)
        Me.Panel9.Controls.Add(Me.PictureBox21)
        Me.Panel9.Controls.Add(Me.Label48)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Controls.Add(Me.Label50)
        Me.Panel9.Controls.Add(Me.Label51)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(370, 348)
        Me.Panel9.TabIndex = 77
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(196, 273)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(64, 12)
        Me.Label43.TabIndex = 89
        Me.Label43.Text = "で選べます。"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(64, 81)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(221, 12)
        Me.Label44.TabIndex = 88
        Me.Label44.Text = "マウスの左クリック→ドラッグで線が描かれます。"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(196, 238)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(64, 12)
        Me.Label45.TabIndex = 87
        Me.Label45.Text = "で消せます。"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(63, 240)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(79, 12)
        Me.Label46.TabIndex = 86
        Me.Label46.Text = "描いたらくがきは"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(63, 273)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(56, 12)
        Me.Label47.TabIndex = 85
        Me.Label47.Text = "ペンの色は"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox5.Location = New System.Drawing.Point(132, 302)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox5.TabIndex = 66
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(63, 308)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 12)
        Me.Label48.TabIndex = 7
        Me.Label48.Text = "ペンの太さは"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(202, 308)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 12)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "で選べます。"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(64, 56)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(241, 12)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "を選択すると、フリーハンドでのらくがきが可能です。"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(12, 10)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(46, 15)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "【ペン】"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.Panel10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(376, 354)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "図形"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.Controls.Add(Me.Label52)
        Me.Panel10.Controls.Add(Me.Label53)
        Me.Panel10.Controls.Add(Me.Label55)
        Me.Panel10.Controls.Add(Me.Label56)
        Me.Panel10.Controls.Add(Me.Label61)
        Me.Panel10.Controls.Add(Me.Label62)
        Me.Panel10.Controls.Add(Me.ComboBox6)
        Me.Panel10.Controls.Add(Me.PictureBox22)
        Me.Panel10.Controls.Add(Me.PictureBox23)
        Me.Panel10.Controls.Add(Me.Label64)
        Me.Panel10.Controls.Add(Me.Label65)
        Me.Panel10.Controls.Add(Me.Label66)
        Me.Panel10.Controls.Add(Me.Label67)
        Me.Panel10.Controls.Add(Me.Label68)
        Me.Panel10.Controls.Add(Me.Label78)
        Me.Panel10.Controls.Add(Me.Label79)
        Me.Panel10.Controls.Add(Me.PictureBox24)
        Me.Panel10.Controls.Add(Me.PictureBox25)
        Me.Panel10.Controls.Add(Me.Label80)
        Me.Panel10.Controls.Add(Me.Label81)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(3, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(370, 348)
        Me.Panel10.TabIndex = 82
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(58, 80)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(188, 12)
        Me.Label52.TabIndex = 100
        Me.Label52.Text = "を選択すると、水平の横線を引きます。"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(58, 46)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(190, 12)
        Me.Label53.TabIndex = 99
        Me.Label53.Text = "を選択すると、特定の範囲を囲みます。"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(174, 272)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(64, 12)
        Me.Label55.TabIndex = 98
        Me.Label55.Text = "で選べます。"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(174, 237)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(64, 12)
        Me.Label56.TabIndex = 97
        Me.Label56.Text = "で消せます。"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(41, 239)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(79, 12)
        Me.Label61.TabIndex = 96
        Me.Label61.Text = "描いたらくがきは"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(41, 272)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(56, 12)
        Me.Label62.TabIndex = 95
        Me.Label62.Text = "ペンの色は"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox6.Location = New System.Drawing.Point(110, 301)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox6.TabIndex = 94
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(41, 307)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 12)
        Me.Label64.TabIndex = 91
        Me.Label64.Text = "ペンの太さは"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(180, 307)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(64, 12)
        Me.Label65.TabIndex = 90
        Me.Label65.Text = "で選べます。"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(50, 136)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(283, 12)
        Me.Label66.TabIndex = 80
        Me.Label66.Text = "文字入力 … マウスをクリックした場所に文字を追加します。"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(76, 136)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 12)
        Me.Label67.TabIndex = 73
        Me.Label67.Text = "[ペン]"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(35, 113)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(241, 12)
        Me.Label68.TabIndex = 72
        Me.Label68.Text = "らくがき … マウスの左クリック→ドラッグで行います。"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(76, 186)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(122, 12)
        Me.Label78.TabIndex = 71
        Me.Label78.Text = "特定の範囲を囲みます。"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(76, 222)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(120, 12)
        Me.Label79.TabIndex = 70
        Me.Label79.Text = "水平の横線を引きます。"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(76, 151)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(137, 12)
        Me.Label80.TabIndex = 8
        Me.Label80.Text = "フリーハンドでらくがきします。"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(12, 10)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(53, 15)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "【図形】"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.Panel11)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(376, 354)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "色"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel11.Controls.Add(Me.Label82)
        Me.Panel11.Controls.Add(Me.Label83)
        Me.Panel11.Controls.Add(Me.Label84)
        Me.Panel11.Controls.Add(Me.Label85)
        Me.Panel11.Controls.Add(Me.Label86)
        Me.Panel11.Controls.Add(Me.Label87)
        Me.Panel11.Controls.Add(Me.Label88)
        Me.Panel11.Controls.Add(Me.PictureBox26)
        Me.Panel11.Controls.Add(Me.Label89)
        Me.Panel11.Controls.Add(Me.PictureBox27)
        Me.Panel11.Controls.Add(Me.ComboBox8)
        Me.Panel11.Controls.Add(Me.PictureBox28)
        Me.Panel11.Controls.Add(Me.PictureBox29)
        Me.Panel11.Controls.Add(Me.PictureBox30)
        Me.Panel11.Controls.Add(Me.Label90)
        Me.Panel11.Controls.Add(Me.Label91)
        Me.Panel11.Controls.Add(Me.Label92)
        Me.Panel11.Controls.Add(Me.Label93)
        Me.Panel11.Controls.Add(Me.Label94)
        Me.Panel11.Controls.Add(Me.Label95)
        Me.Panel11.Controls.Add(Me.Label96)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(3, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(370, 348)
        Me.Panel11.TabIndex = 77
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(39, 149)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(283, 12)
        Me.Label82.TabIndex = 80
        Me.Label82.Text = "文字入力 … マウスをクリックした場所に文字を追加します。"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(73, 206)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(37, 12)
        Me.Label83.TabIndex = 75
        Me.Label83.Text = "[直線]"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(76, 170)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(37, 12)
        Me.Label84.TabIndex = 74
        Me.Label84.Text = "[四角]"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(76, 136)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(32, 12)
        Me.Label85.TabIndex = 73
        Me.Label85.Text = "[ペン]"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(35, 113)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(241, 12)
        Me.Label86.TabIndex = 72
        Me.Label86.Text = "らくがき … マウスの左クリック→ドラッグで行います。"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(76, 186)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(122, 12)
        Me.Label87.TabIndex = 71
        Me.Label87.Text = "特定の範囲を囲みます。"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(76, 222)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(120, 12)
        Me.Label88.TabIndex = 70
        Me.Label88.Text = "水平の横線を引きます。"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label89.Location = New System.Drawing.Point(162, 247)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(55, 12)
        Me.Label89.TabIndex = 68
        Me.Label89.Text = "[線の太さ]"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox8.Location = New System.Drawing.Point(162, 262)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox8.TabIndex = 66
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(22, 93)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(59, 12)
        Me.Label90.TabIndex = 9
        Me.Label90.Text = "使用方法："
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(76, 151)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(137, 12)
        Me.Label91.TabIndex = 8
        Me.Label91.Text = "フリーハンドでらくがきします。"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(34, 268)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(116, 12)
        Me.Label92.TabIndex = 7
        Me.Label92.Text = "ペン、四角、線の太さは"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(22, 44)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(51, 12)
        Me.Label93.TabIndex = 6
        Me.Label93.Text = "機　　能："
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(232, 268)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(64, 12)
        Me.Label94.TabIndex = 4
        Me.Label94.Text = "で選べます。"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(32, 65)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(173, 12)
        Me.Label95.TabIndex = 1
        Me.Label95.Text = "フリーハンドでのらくがきが可能です。"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(12, 10)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(38, 15)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "【色】"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Controls.Add(Me.Panel12)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(376, 354)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "保存"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.Controls.Add(Me.Label97)
        Me.Panel12.Controls.Add(Me.Label98)
        Me.Panel12.Controls.Add(Me.Label99)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(376, 354)
        Me.Panel12.TabIndex = 13
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(22, 38)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(51, 12)
        Me.Label97.TabIndex = 6
        Me.Label97.Text = "機　　能："
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(32, 59)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(206, 12)
        Me.Label98.TabIndex = 1
        Me.Label98.Text = "作成するPDFに文字や図形を追加します。"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(12, 10)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(53, 15)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "【保存】"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage7.Controls.Add(Me.Panel13)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(376, 354)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "印刷"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel13.Controls.Add(Me.Label100)
        Me.Panel13.Controls.Add(Me.Label101)
        Me.Panel13.Controls.Add(Me.Label102)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(376, 354)
        Me.Panel13.TabIndex = 13
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(22, 38)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(51, 12)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "機　　能："
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(32, 59)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(206, 12)
        Me.Label101.TabIndex = 1
        Me.Label101.Text = "作成するPDFに文字や図形を追加します。"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(12, 10)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(53, 15)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "【印刷】"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage8.Controls.Add(Me.Panel14)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(376, 354)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "再表示"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel14.Controls.Add(Me.Label103)
        Me.Panel14.Controls.Add(Me.Label104)
        Me.Panel14.Controls.Add(Me.Label105)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(376, 354)
        Me.Panel14.TabIndex = 13
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(22, 38)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(51, 12)
        Me.Label103.TabIndex = 6
        Me.Label103.Text = "機　　能："
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(32, 59)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(206, 12)
        Me.Label104.TabIndex = 1
        Me.Label104.Text = "作成するPDFに文字や図形を追加します。"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(12, 10)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(68, 15)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "【再表示】"
        '
        'HelpPolicy
        '
        Me.HelpPolicy.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.HelpPolicy.Controls.Add(Me.Panel1)
        Me.HelpPolicy.Location = New System.Drawing.Point(4, 22)
        Me.HelpPolicy.Name = "HelpPolicy"
        Me.HelpPolicy.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpPolicy.Size = New System.Drawing.Size(814, 483)
        Me.HelpPolicy.TabIndex = 12
        Me.HelpPolicy.Text = "注意事項"
        Me.HelpPolicy.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label151)
        Me.Panel1.Controls.Add(Me.Label143)
        Me.Panel1.Controls.Add(Me.Label144)
        Me.Panel1.Controls.Add(Me.Label146)
        Me.Panel1.Controls.Add(Me.Label147)
        Me.Panel1.Controls.Add(Me.Label148)
        Me.Panel1.Controls.Add(Me.Label149)
        Me.Panel1.Controls.Add(Me.Label150)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label114)
        Me.Panel1.Controls.Add(Me.Label120)
        Me.Panel1.Controls.Add(Me.Label113)
        Me.Panel1.Controls.Add(Me.Label121)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(808, 477)
        Me.Panel1.TabIndex = 15
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(32, 328)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 12)
        Me.Label42.TabIndex = 98
        Me.Label42.Text = "InClip 製品ページ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 346)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(189, 12)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "http://www.sample-works.example/inclip/"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(501, 436)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(171, 14)
        Me.Label27.TabIndex = 95
        Me.Label27.Text = "http://www.sample-works.example/"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(29, 82)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(567, 12)
        Me.Label58.TabIndex = 94
        Me.Label58.Text = "(Flash や JavaScript を利用した一部のページ、容量が極端に大きなページ、ページサイズが極端に大きなページなど。)"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(29, 151)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(309, 12)
        Me.Label151.TabIndex = 93
        Me.Label151.Text = "ページの再読み込みを行うことにより、改善されるかもしれません。"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Location = New System.Drawing.Point(29, 301)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(361, 12)
        Me.Label143.TabIndex = 92
        Me.Label143.Text = "本ソフトのサポート情報・お問い合わせは、弊社の製品ページをご覧ください。"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(24, 281)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(75, 12)
        Me.Label144.TabIndex = 91
        Me.Label144.Text = "[サポート情報]"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label146.Location = New System.Drawing.Point(500, 413)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(143, 14)
        Me.Label146.TabIndex = 89
        Me.Label146.Text = "株式会社 サンプルワークス"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Location = New System.Drawing.Point(29, 206)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(278, 12)
        Me.Label147.TabIndex = 88
        Me.Label147.Text = "このソフトの著作権は「株式会社サンプルワークス」にあります。"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(24, 186)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(61, 12)
        Me.Label148.TabIndex = 87
        Me.Label148.Text = "[免責事項]"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Location = New System.Drawing.Point(29, 224)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(358, 12)
        Me.Label149.TabIndex = 86
        Me.Label149.Text = "本ソフトを利用して被ったいかなる被害においても当社は責任を負いません。"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(29, 242)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(159, 12)
        Me.Label150.TabIndex = 85
        Me.Label150.Text = "自己責任の下でご利用ください。"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(29, 65)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(342, 12)
        Me.Label41.TabIndex = 80
        Me.Label41.Text = "ページによっては、情報を正しくクリップすることができない場合があります。"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(24, 45)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(61, 12)
        Me.Label114.TabIndex = 79
        Me.Label114.Text = "[制限事項]"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Location = New System.Drawing.Point(29, 115)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(375, 12)
        Me.Label120.TabIndex = 78
        Me.Label120.Text = "サイズが正しく取得できないページでは、情報が途中で途切れることがあります。"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(29, 133)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(397, 12)
        Me.Label113.TabIndex = 3
        Me.Label113.Text = "→情報が途切れた場合、キーボードの「Shift」キーを押下しながら「再表示」ボタンで"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(12, 10)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(83, 15)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "【注意事項】"
        '
        'HelpTag
        '
        Me.HelpTag.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.HelpTag.Controls.Add(Me.Panel15)
        Me.HelpTag.Location = New System.Drawing.Point(4, 22)
        Me.HelpTag.Name = "HelpTag"
        Me.HelpTag.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpTag.Size = New System.Drawing.Size(814, 483)
        Me.HelpTag.TabIndex = 10
        Me.HelpTag.Text = "タ　グ"
        Me.HelpTag.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel15.Controls.Add(Me.Label132)
        Me.Panel15.Controls.Add(Me.Label131)
        Me.Panel15.Controls.Add(Me.Label110)
        Me.Panel15.Controls.Add(Me.PictureBox2)
        Me.Panel15.Controls.Add(Me.Label109)
        Me.Panel15.Controls.Add(Me.Label70)
        Me.Panel15.Controls.Add(Me.Label106)
        Me.Panel15.Controls.Add(Me.Label107)
        Me.Panel15.Controls.Add(Me.Label108)
        Me.Panel15.Controls.Add(Me.Label69)
        Me.Panel15.Controls.Add(Me.pctBtnTag)
        Me.Panel15.Controls.Add(Me.Label34)
        Me.Panel15.Controls.Add(Me.Label35)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(808, 477)
        Me.Panel15.TabIndex = 14
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(90, 212)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(274, 12)
        Me.Label132.TabIndex = 88
        Me.Label132.Text = "複数のキーワードを入れる時は、空白で区切ってください。"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(75, 101)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(201, 12)
        Me.Label131.TabIndex = 87
        Me.Label131.Text = "キーワードとして使用可能な文字列です。"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(74, 137)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(291, 12)
        Me.Label110.TabIndex = 86
        Me.Label110.Text = "※URL、PDF作成者・更新者は、自動的に埋め込まれます。"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(74, 169)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(53, 12)
        Me.Label109.TabIndex = 84
        Me.Label109.Text = "使用方法"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(74, 193)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(183, 12)
        Me.Label70.TabIndex = 83
        Me.Label70.Text = "１．入力欄にキーワードを入力します。"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(74, 83)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(303, 12)
        Me.Label106.TabIndex = 82
        Me.Label106.Text = "タグは、Windowsの検索機能や、PDFビューワーの検索機能で、"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(74, 297)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(266, 12)
        Me.Label107.TabIndex = 81
        Me.Label107.Text = "２．入力したキーワードは、PDF保存時に保存されます。"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(75, 119)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(172, 12)
        Me.Label108.TabIndex = 80
        Me.Label108.Text = "ファイルの表面には表示されません。"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Location = New System.Drawing.Point(71, 46)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(30, 12)
        Me.Label69.TabIndex = 78
        Me.Label69.Text = "[タグ]"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(74, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(165, 12)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "作成するPDFにタグを追加します。"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(12, 10)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(68, 15)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "【再表示】"
        '
        'HelpReload
        '
        Me.HelpReload.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.HelpReload.Controls.Add(Me.Panel5)
        Me.HelpReload.Location = New System.Drawing.Point(4, 22)
        Me.HelpReload.Name = "HelpReload"
        Me.HelpReload.Size = New System.Drawing.Size(814, 483)
        Me.HelpReload.TabIndex = 3
        Me.HelpReload.Text = "再表示"
        Me.HelpReload.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label145)
        Me.Panel5.Controls.Add(Me.PictureBox8)
        Me.Panel5.Controls.Add(Me.Label54)
        Me.Panel5.Controls.Add(Me.Label158)
        Me.Panel5.Controls.Add(Me.Label63)
        Me.Panel5.Controls.Add(Me.Label60)
        Me.Panel5.Controls.Add(Me.pctBtnReload)
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.Label71)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(814, 483)
        Me.Panel5.TabIndex = 13
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(71, 128)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(461, 12)
        Me.Label145.TabIndex = 81
        Me.Label145.Text = "「再表示」ボタンを押すと、表示し直すページのURLが表示されますので、ご確認ください。"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(71, 148)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(607, 12)
        Me.Label54.TabIndex = 79
        Me.Label54.Text = "ページが正しくクリップされない場合、こちらの確認画面で正しいURLを入力することにより、解消されるかもしれません。"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(69, 93)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(258, 12)
        Me.Label158.TabIndex = 78
        Me.Label158.Text = "未保存のらくがきは破棄されますので、ご注意ください。"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Location = New System.Drawing.Point(64, 36)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(49, 12)
        Me.Label63.TabIndex = 77
        Me.Label63.Text = "[再表示]"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(69, 74)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(389, 12)
        Me.Label60.TabIndex = 45
        Me.Label60.Text = "ツリービューから選択表示したファイルを編集中の場合、編集前の状態に戻します。"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(69, 56)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(326, 12)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "Webからクリップしたファイルを編集中の場合、再度クリップし直します。"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(12, 10)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(68, 15)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "【再表示】"
        '
        'HelpSave
        '
        Me.HelpSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.HelpSave.Controls.Add(Me.Panel2)
        Me.HelpSave.Location = New System.Drawing.Point(4, 22)
        Me.HelpSave.Name = "HelpSave"
        Me.HelpSave.Size = New System.Drawing.Size(814, 483)
        Me.HelpSave.TabIndex = 4
        Me.HelpSave.Text = "保　存"
        Me.HelpSave.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.pctBtnSaveSet)
        Me.Panel2.Controls.Add(Me.pctBtnPdfSave)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.lblSaveHelp)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(814, 483)
        Me.Panel2.TabIndex = 13
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(80, 190)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(450, 12)
        Me.Label59.TabIndex = 80
        Me.Label59.Text = "保存場所設定として選択されているフォルダ内のPDFファイルは、ツリービューに一覧表示します。"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(80, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(393, 12)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "初期設定は、プログラムインストール先フォルダ直下の「PDF」フォルダとなっています。"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(80, 75)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(322, 12)
        Me.Label26.TabIndex = 78
        Me.Label26.Text = "ファイル名は「Webページタイトル＋保存日＋(ユーザ名)」となります。"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(80, 155)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(217, 12)
        Me.Label25.TabIndex = 77
        Me.Label25.Text = "PDFファイルを保存するフォルダを設定します。"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(74, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 12)
        Me.Label19.TabIndex = 76
        Me.Label19.Text = "[保存場所設定]"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(74, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 12)
        Me.Label23.TabIndex = 75
        Me.Label23.Text = "[PDF保存]"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(80, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(325, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "クリップしたWebページとらくがきを、ひとつのPDFファイルに保存します。"
        '
        'lblSaveHelp
        '
        Me.lblSaveHelp.AutoSize = True
        Me.lblSaveHelp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaveHelp.Location = New System.Drawing.Point(12, 10)
        Me.lblSaveHelp.Name = "lblSaveHelp"
        Me.lblSaveHelp.Size = New System.Drawing.Size(53, 15)
        Me.lblSaveHelp.TabIndex = 0
        Me.lblSaveHelp.Text = "【保存】"
        '
        'HelpDraw
        '
        Me.HelpDraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.HelpDraw.Controls.Add(Me.PnlDrawHelp)
        Me.HelpDraw.Location = New System.Drawing.Point(4, 22)
        Me.HelpDraw.Name = "HelpDraw"
        Me.HelpDraw.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpDraw.Size = New System.Drawing.Size(814, 483)
        Me.HelpDraw.TabIndex = 1
        Me.HelpDraw.Text = "らくがき"
        Me.HelpDraw.UseVisualStyleBackColor = True
        '
        'PnlDrawHelp
        '
        Me.PnlDrawHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PnlDrawHelp.Controls.Add(Me.Label115)
        Me.PnlDrawHelp.Controls.Add(Me.Label112)
        Me.PnlDrawHelp.Controls.Add(Me.Label111)
        Me.PnlDrawHelp.Controls.Add(Me.PictureBox1)
        Me.PnlDrawHelp.Controls.Add(Me.Label13)
        Me.PnlDrawHelp.Controls.Add(Me.lblPenHelp9)
        Me.PnlDrawHelp.Controls.Add(Me.lblPenSize)
        Me.PnlDrawHelp.Controls.Add(Me.pctG_SelColor)
        Me.PnlDrawHelp.Controls.Add(Me.Label32)
        Me.PnlDrawHelp.Controls.Add(Me.Label31)
        Me.PnlDrawHelp.Controls.Add(Me.PictureBox4)
        Me.PnlDrawHelp.Controls.Add(Me.Label4)
        Me.PnlDrawHelp.Controls.Add(Me.Label5)
        Me.PnlDrawHelp.Controls.Add(Me.Label10)
        Me.PnlDrawHelp.Controls.Add(Me.Label9)
        Me.PnlDrawHelp.Controls.Add(Me.Label12)
        Me.PnlDrawHelp.Controls.Add(Me.Label8)
        Me.PnlDrawHelp.Controls.Add(Me.lblPenHelp5)
        Me.PnlDrawHelp.Controls.Add(Me.lblPenHelp3)
        Me.PnlDrawHelp.Controls.Add(Me.lblPenHelp2)
        Me.PnlDrawHelp.Controls.Add(Me.lblMoji)
        Me.PnlDrawHelp.Controls.Add(Me.Label3)
        Me.PnlDrawHelp.Controls.Add(Me.lblLine)
        Me.PnlDrawHelp.Controls.Add(Me.lblSquare)
        Me.PnlDrawHelp.Controls.Add(Me.lblPen)
        Me.PnlDrawHelp.Controls.Add(Me.pctLine)
        Me.PnlDrawHelp.Controls.Add(Me.pctSquare)
        Me.PnlDrawHelp.Controls.Add(Me.pctMoji)
        Me.PnlDrawHelp.Controls.Add(Me.pctErase)
        Me.PnlDrawHelp.Controls.Add(Me.pctPen)
        Me.PnlDrawHelp.Controls.Add(Me.lblDrawHelp2)
        Me.PnlDrawHelp.Controls.Add(Me.lblDrawHelp)
        Me.PnlDrawHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDrawHelp.Location = New System.Drawing.Point(3, 3)
        Me.PnlDrawHelp.Name = "PnlDrawHelp"
        Me.PnlDrawHelp.Size = New System.Drawing.Size(808, 477)
        Me.PnlDrawHelp.TabIndex = 12
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.DarkRed
        Me.Label115.Location = New System.Drawing.Point(79, 278)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(225, 12)
        Me.Label115.TabIndex = 131
        Me.Label115.Text = "※文字は消しゴムで消すことができません。"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(491, 225)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(234, 12)
        Me.Label112.TabIndex = 130
        Me.Label112.Text = "初期値は３番目の太さの線が選択されています。"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(471, 140)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(162, 12)
        Me.Label111.TabIndex = 129
        Me.Label111.Text = "初期値は赤が選択されています。"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(467, 86)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 12)
        Me.Label13.TabIndex = 127
        Me.Label13.Text = "[カラーパレット]"
        '
        'lblPenHelp9
        '
        Me.lblPenHelp9.AutoSize = True
        Me.lblPenHelp9.BackColor = System.Drawing.Color.Transparent
        Me.lblPenHelp9.Location = New System.Drawing.Point(490, 207)
        Me.lblPenHelp9.Name = "lblPenHelp9"
        Me.lblPenHelp9.Size = New System.Drawing.Size(244, 12)
        Me.lblPenHelp9.TabIndex = 126
        Me.lblPenHelp9.Text = "ペン・四角・直線の太さが４種類から選択できます。"
        '
        'lblPenSize
        '
        Me.lblPenSize.AutoSize = True
        Me.lblPenSize.BackColor = System.Drawing.Color.Transparent
        Me.lblPenSize.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblPenSize.Location = New System.Drawing.Point(486, 190)
        Me.lblPenSize.Name = "lblPenSize"
        Me.lblPenSize.Size = New System.Drawing.Size(55, 12)
        Me.lblPenSize.TabIndex = 125
        Me.lblPenSize.Text = "[線の太さ]"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(471, 122)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(262, 12)
        Me.Label32.TabIndex = 122
        Me.Label32.Text = "パレットの中心には、現在選択中の色が表示されます。"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(471, 104)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(247, 12)
        Me.Label31.TabIndex = 121
        Me.Label31.Text = "ペン・図形(四角・直線)・文字の色を選択できます。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(79, 385)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(285, 12)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "描いた文字をドラッグすると、場所を移動することができます。"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(79, 367)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(238, 12)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "描いた文字をＷクリックすると、再編集ができます。"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(79, 349)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(246, 12)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "文字の色やフォントは、編集画面で設定可能です。"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(79, 331)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(215, 12)
        Me.Label9.TabIndex = 103
        Me.Label9.Text = "マウスをクリックした場所に文字を追加します。"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(79, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 12)
        Me.Label12.TabIndex = 102
        Me.Label12.Text = "水平の横線を引きます。"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(79, 156)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 12)
        Me.Label8.TabIndex = 101
        Me.Label8.Text = "特定の範囲を囲みます。"
        '
        'lblPenHelp5
        '
        Me.lblPenHelp5.AutoSize = True
        Me.lblPenHelp5.BackColor = System.Drawing.Color.Transparent
        Me.lblPenHelp5.Location = New System.Drawing.Point(79, 260)
        Me.lblPenHelp5.Name = "lblPenHelp5"
        Me.lblPenHelp5.Size = New System.Drawing.Size(223, 12)
        Me.lblPenHelp5.TabIndex = 99
        Me.lblPenHelp5.Text = "ペン・四角・直線の上をなぞると線が消せます。"
        '
        'lblPenHelp3
        '
        Me.lblPenHelp3.AutoSize = True
        Me.lblPenHelp3.BackColor = System.Drawing.Color.Transparent
        Me.lblPenHelp3.Location = New System.Drawing.Point(32, 54)
        Me.lblPenHelp3.Name = "lblPenHelp3"
        Me.lblPenHelp3.Size = New System.Drawing.Size(312, 12)
        Me.lblPenHelp3.TabIndex = 92
        Me.lblPenHelp3.Text = "ペン・図形・消しゴムは、マウスの左クリック→ドラッグで使用します。"
        '
        'lblPenHelp2
        '
        Me.lblPenHelp2.AutoSize = True
        Me.lblPenHelp2.BackColor = System.Drawing.Color.Transparent
        Me.lblPenHelp2.Location = New System.Drawing.Point(79, 104)
        Me.lblPenHelp2.Name = "lblPenHelp2"
        Me.lblPenHelp2.Size = New System.Drawing.Size(173, 12)
        Me.lblPenHelp2.TabIndex = 90
        Me.lblPenHelp2.Text = "フリーハンドでのらくがきが可能です。"
        '
        'lblMoji
        '
        Me.lblMoji.AutoSize = True
        Me.lblMoji.BackColor = System.Drawing.Color.Transparent
        Me.lblMoji.Location = New System.Drawing.Point(73, 312)
        Me.lblMoji.Name = "lblMoji"
        Me.lblMoji.Size = New System.Drawing.Size(37, 12)
        Me.lblMoji.TabIndex = 79
        Me.lblMoji.Text = "[文字]"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(73, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "[消しゴム]"
        '
        'lblLine
        '
        Me.lblLine.AutoSize = True
        Me.lblLine.BackColor = System.Drawing.Color.Transparent
        Me.lblLine.Location = New System.Drawing.Point(73, 190)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(37, 12)
        Me.lblLine.TabIndex = 75
        Me.lblLine.Text = "[直線]"
        '
        'lblSquare
        '
        Me.lblSquare.AutoSize = True
        Me.lblSquare.BackColor = System.Drawing.Color.Transparent
        Me.lblSquare.Location = New System.Drawing.Point(73, 138)
        Me.lblSquare.Name = "lblSquare"
        Me.lblSquare.Size = New System.Drawing.Size(37, 12)
        Me.lblSquare.TabIndex = 74
        Me.lblSquare.Text = "[四角]"
        '
        'lblPen
        '
        Me.lblPen.AutoSize = True
        Me.lblPen.BackColor = System.Drawing.Color.Transparent
        Me.lblPen.Location = New System.Drawing.Point(73, 86)
        Me.lblPen.Name = "lblPen"
        Me.lblPen.Size = New System.Drawing.Size(32, 12)
        Me.lblPen.TabIndex = 73
        Me.lblPen.Text = "[ペン]"
        '
        'lblDrawHelp2
        '
        Me.lblDrawHelp2.AutoSize = True
        Me.lblDrawHelp2.BackColor = System.Drawing.Color.Transparent
        Me.lblDrawHelp2.Location = New System.Drawing.Point(32, 35)
        Me.lblDrawHelp2.Name = "lblDrawHelp2"
        Me.lblDrawHelp2.Size = New System.Drawing.Size(312, 12)
        Me.lblDrawHelp2.TabIndex = 1
        Me.lblDrawHelp2.Text = "作業エリアに表示されているPDF上に、文字や図形を追加します。"
        '
        'lblDrawHelp
        '
        Me.lblDrawHelp.AutoSize = True
        Me.lblDrawHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblDrawHelp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDrawHelp.Location = New System.Drawing.Point(12, 10)
        Me.lblDrawHelp.Name = "lblDrawHelp"
        Me.lblDrawHelp.Size = New System.Drawing.Size(64, 15)
        Me.lblDrawHelp.TabIndex = 0
        Me.lblDrawHelp.Text = "【らくがき】"
        '
        'HelpContents
        '
        Me.HelpContents.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.HelpContents.Controls.Add(Me.Label170)
        Me.HelpContents.Controls.Add(Me.Panel4)
        Me.HelpContents.Controls.Add(Me.PictureBox3)
        Me.HelpContents.Controls.Add(Me.Label117)
        Me.HelpContents.Controls.Add(Me.lblTitle)
        Me.HelpContents.Controls.Add(Me.lblSubTitle)
        Me.HelpContents.Controls.Add(Me.PictureBox5)
        Me.HelpContents.Location = New System.Drawing.Point(4, 22)
        Me.HelpContents.Name = "HelpContents"
        Me.HelpContents.Size = New System.Drawing.Size(814, 483)
        Me.HelpContents.TabIndex = 11
        Me.HelpContents.Text = "目　次"
        Me.HelpContents.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(9, 22)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(102, 12)
        Me.Label117.TabIndex = 125
        Me.Label117.Text = "クリッピングシステム"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("HG創英角ﾎﾟｯﾌﾟ体", 22.0!)
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(9, 44)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(103, 30)
        Me.lblTitle.TabIndex = 123
        Me.lblTitle.Text = "INCLIP"
        '
        'lblSubTitle
        '
        Me.lblSubTitle.AutoSize = True
        Me.lblSubTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTitle.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSubTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSubTitle.Location = New System.Drawing.Point(9, 9)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(71, 12)
        Me.lblSubTitle.TabIndex = 122
        Me.lblSubTitle.Text = "ホームページ"
        '
        'TabHelp
        '
        Me.TabHelp.Controls.Add(Me.HelpContents)
        Me.TabHelp.Controls.Add(Me.HelpOverview)
        Me.TabHelp.Controls.Add(Me.HelpDraw)
        Me.TabHelp.Controls.Add(Me.HelpSave)
        Me.TabHelp.Controls.Add(Me.HelpSearch)
        Me.TabHelp.Controls.Add(Me.HelpReload)
        Me.TabHelp.Controls.Add(Me.HelpTag)
        Me.TabHelp.Controls.Add(Me.HelpOther)
        Me.TabHelp.Controls.Add(Me.HelpPolicy)
        Me.TabHelp.Location = New System.Drawing.Point(7, 5)
        Me.TabHelp.Name = "TabHelp"
        Me.TabHelp.SelectedIndex = 0
        Me.TabHelp.Size = New System.Drawing.Size(822, 509)
        Me.TabHelp.TabIndex = 82
        '
        'HelpOverview
        '
        Me.HelpOverview.Controls.Add(Me.Panel16)
        Me.HelpOverview.Location = New System.Drawing.Point(4, 22)
        Me.HelpOverview.Name = "HelpOverview"
        Me.HelpOverview.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpOverview.Size = New System.Drawing.Size(814, 483)
        Me.HelpOverview.TabIndex = 15
        Me.HelpOverview.Text = "概　要"
        Me.HelpOverview.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel16.Controls.Add(Me.Label142)
        Me.Panel16.Controls.Add(Me.Label136)
        Me.Panel16.Controls.Add(Me.Label155)
        Me.Panel16.Controls.Add(Me.Label156)
        Me.Panel16.Controls.Add(Me.Label152)
        Me.Panel16.Controls.Add(Me.Label153)
        Me.Panel16.Controls.Add(Me.Label154)
        Me.Panel16.Controls.Add(Me.Label116)
        Me.Panel16.Controls.Add(Me.Label118)
        Me.Panel16.Controls.Add(Me.Label119)
        Me.Panel16.Controls.Add(Me.Label133)
        Me.Panel16.Controls.Add(Me.Label134)
        Me.Panel16.Controls.Add(Me.Label135)
        Me.Panel16.Controls.Add(Me.Label137)
        Me.Panel16.Controls.Add(Me.Label138)
        Me.Panel16.Controls.Add(Me.Label139)
        Me.Panel16.Controls.Add(Me.Label140)
        Me.Panel16.Controls.Add(Me.Label141)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(3, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(808, 477)
        Me.Panel16.TabIndex = 16
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Location = New System.Drawing.Point(30, 250)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(256, 12)
        Me.Label142.TabIndex = 95
        Me.Label142.Text = "各機能の説明は、それぞれのヘルプをご参照ください。"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(31, 333)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(388, 12)
        Me.Label136.TabIndex = 94
        Me.Label136.Text = "開いたファイルには、Webからクリップした場合と同様に、らくがきすることが可能です。"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Location = New System.Drawing.Point(24, 365)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(60, 12)
        Me.Label155.TabIndex = 93
        Me.Label155.Text = "・作業エリア"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Location = New System.Drawing.Point(32, 383)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(143, 12)
        Me.Label156.TabIndex = 92
        Me.Label156.Text = "PDF表示・らくがきエリアです。"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(25, 278)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(63, 12)
        Me.Label152.TabIndex = 90
        Me.Label152.Text = "・ツリービュー"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(30, 296)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(373, 12)
        Me.Label153.TabIndex = 89
        Me.Label153.Text = "ファイル保存場所に設定されているフォルダ内のPDFファイルを一覧表示します。"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(31, 314)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(398, 12)
        Me.Label154.TabIndex = 88
        Me.Label154.Text = "このエリアに表示されているファイル名をクリックすると、そのPDFがInClipで開かれます。"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Location = New System.Drawing.Point(34, 121)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(470, 12)
        Me.Label116.TabIndex = 87
        Me.Label116.Text = "このテキスト情報は、Windowsの検索システムや、PDFビューワで、キーワードとして検索が可能です。"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(27, 140)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(358, 12)
        Me.Label118.TabIndex = 86
        Me.Label118.Text = "・PDFファイルの表面には見えないタグ(キーワード)を追加することができます。"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(33, 158)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(334, 12)
        Me.Label119.TabIndex = 85
        Me.Label119.Text = "タグも、Windowsの検索システムや、PDFビューワで、検索が可能です。"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Location = New System.Drawing.Point(24, 214)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(66, 12)
        Me.Label133.TabIndex = 84
        Me.Label133.Text = "・メニューバー"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(19, 194)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(84, 12)
        Me.Label134.TabIndex = 83
        Me.Label134.Text = "[各エリアの説明]"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Location = New System.Drawing.Point(30, 232)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(299, 12)
        Me.Label135.TabIndex = 82
        Me.Label135.Text = "InClipの操作は、アプリケーション上部の各ボタン等で行います。"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Location = New System.Drawing.Point(29, 65)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(295, 12)
        Me.Label137.TabIndex = 80
        Me.Label137.Text = "・ホームページの内容をPDFファイルとして保存します(クリップ)。"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(24, 45)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(37, 12)
        Me.Label138.TabIndex = 79
        Me.Label138.Text = "[機能]"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Location = New System.Drawing.Point(28, 84)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(190, 12)
        Me.Label139.TabIndex = 78
        Me.Label139.Text = "・クリップしたページにらくがきが行えます。"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(28, 103)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(335, 12)
        Me.Label140.TabIndex = 3
        Me.Label140.Text = "・クリップしたページの文字(画像は除く)情報を、テキストとして持ちます。"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(12, 10)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(53, 15)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "【概要】"
        '
        'HelpSearch
        '
        Me.HelpSearch.Controls.Add(Me.Panel6)
        Me.HelpSearch.Location = New System.Drawing.Point(4, 22)
        Me.HelpSearch.Name = "HelpSearch"
        Me.HelpSearch.Size = New System.Drawing.Size(814, 483)
        Me.HelpSearch.TabIndex = 14
        Me.HelpSearch.Text = "検　索"
        Me.HelpSearch.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label130)
        Me.Panel6.Controls.Add(Me.Label129)
        Me.Panel6.Controls.Add(Me.Label128)
        Me.Panel6.Controls.Add(Me.Label127)
        Me.Panel6.Controls.Add(Me.Label122)
        Me.Panel6.Controls.Add(Me.Label123)
        Me.Panel6.Controls.Add(Me.Label124)
        Me.Panel6.Controls.Add(Me.Label125)
        Me.Panel6.Controls.Add(Me.Label126)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(814, 483)
        Me.Panel6.TabIndex = 17
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(29, 135)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(259, 12)
        Me.Label130.TabIndex = 87
        Me.Label130.Text = "・URL、PDF作成者、PDF更新者(自動埋め込みタグ)"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(22, 41)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(494, 12)
        Me.Label129.TabIndex = 86
        Me.Label129.Text = "クリップしたページの文字情報や「タグ」は、Windowsの検索システムや、PDFビューワで、検索が可能です。"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Location = New System.Drawing.Point(29, 214)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(148, 12)
        Me.Label128.TabIndex = 85
        Me.Label128.Text = "・クリップしたページの画像情報"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(21, 176)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(176, 12)
        Me.Label127.TabIndex = 84
        Me.Label127.Text = "[検索キーワードに利用できないもの]"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(29, 195)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(168, 12)
        Me.Label122.TabIndex = 83
        Me.Label122.Text = "・らくがきツールで描いた、絵や文字"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Location = New System.Drawing.Point(29, 100)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(148, 12)
        Me.Label123.TabIndex = 82
        Me.Label123.Text = "・クリップしたページの文字情報"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(23, 81)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(165, 12)
        Me.Label124.TabIndex = 79
        Me.Label124.Text = "[検索キーワードに利用できるもの]"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(29, 117)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(180, 12)
        Me.Label125.TabIndex = 78
        Me.Label125.Text = "・らくがき時に文書に埋め込んだ「タグ」"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(12, 10)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(53, 15)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "【検索】"
        '
        'HelpOther
        '
        Me.HelpOther.Controls.Add(Me.Panel3)
        Me.HelpOther.Location = New System.Drawing.Point(4, 22)
        Me.HelpOther.Name = "HelpOther"
        Me.HelpOther.Padding = New System.Windows.Forms.Padding(3)
        Me.HelpOther.Size = New System.Drawing.Size(814, 483)
        Me.HelpOther.TabIndex = 13
        Me.HelpOther.Text = "その他"
        Me.HelpOther.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.pctBtnHelp)
        Me.Panel3.Controls.Add(Me.pctBtnExit)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(808, 477)
        Me.Panel3.TabIndex = 16
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(73, 102)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 12)
        Me.Label30.TabIndex = 83
        Me.Label30.Text = "[終了]"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(80, 120)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(103, 12)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "InClipを終了します。"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(74, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(42, 12)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "[ヘルプ]"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(81, 56)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(142, 12)
        Me.Label29.TabIndex = 78
        Me.Label29.Text = "InClipのヘルプを表示します。"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(12, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(61, 15)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "【その他】"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(118, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(700, 483)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 126
        Me.PictureBox3.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(814, 483)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(424, 190)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 78)
        Me.PictureBox1.TabIndex = 128
        Me.PictureBox1.TabStop = False
        '
        'pctG_SelColor
        '
        Me.pctG_SelColor.BackColor = System.Drawing.Color.Red
        Me.pctG_SelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctG_SelColor.Location = New System.Drawing.Point(438, 98)
        Me.pctG_SelColor.Name = "pctG_SelColor"
        Me.pctG_SelColor.Size = New System.Drawing.Size(8, 8)
        Me.pctG_SelColor.TabIndex = 123
        Me.pctG_SelColor.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox4.Image = My.Resources.Resources.parretOFF
        Me.PictureBox4.Location = New System.Drawing.Point(425, 85)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 120
        Me.PictureBox4.TabStop = False
        '
        'pctLine
        '
        Me.pctLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine.Image = My.Resources.Resources.underLineOFF
        Me.pctLine.Location = New System.Drawing.Point(33, 189)
        Me.pctLine.Name = "pctLine"
        Me.pctLine.Size = New System.Drawing.Size(34, 34)
        Me.pctLine.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctLine.TabIndex = 69
        Me.pctLine.TabStop = False
        '
        'pctSquare
        '
        Me.pctSquare.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctSquare.Image = My.Resources.Resources.squareOFF
        Me.pctSquare.Location = New System.Drawing.Point(33, 137)
        Me.pctSquare.Name = "pctSquare"
        Me.pctSquare.Size = New System.Drawing.Size(34, 34)
        Me.pctSquare.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctSquare.TabIndex = 67
        Me.pctSquare.TabStop = False
        '
        'pctMoji
        '
        Me.pctMoji.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctMoji.Image = My.Resources.Resources.mojiOFF
        Me.pctMoji.Location = New System.Drawing.Point(33, 311)
        Me.pctMoji.Name = "pctMoji"
        Me.pctMoji.Size = New System.Drawing.Size(34, 34)
        Me.pctMoji.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctMoji.TabIndex = 64
        Me.pctMoji.TabStop = False
        '
        'pctErase
        '
        Me.pctErase.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctErase.Image = My.Resources.Resources.eraseOFF
        Me.pctErase.Location = New System.Drawing.Point(33, 241)
        Me.pctErase.Name = "pctErase"
        Me.pctErase.Size = New System.Drawing.Size(34, 34)
        Me.pctErase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctErase.TabIndex = 63
        Me.pctErase.TabStop = False
        '
        'pctPen
        '
        Me.pctPen.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctPen.Image = My.Resources.Resources.penOFF
        Me.pctPen.Location = New System.Drawing.Point(33, 85)
        Me.pctPen.Name = "pctPen"
        Me.pctPen.Size = New System.Drawing.Size(34, 34)
        Me.pctPen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPen.TabIndex = 62
        Me.pctPen.TabStop = False
        '
        'pctBtnSaveSet
        '
        Me.pctBtnSaveSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnSaveSet.Image = My.Resources.Resources.treeOFF
        Me.pctBtnSaveSet.Location = New System.Drawing.Point(30, 135)
        Me.pctBtnSaveSet.Name = "pctBtnSaveSet"
        Me.pctBtnSaveSet.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnSaveSet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnSaveSet.TabIndex = 33
        Me.pctBtnSaveSet.TabStop = False
        '
        'pctBtnPdfSave
        '
        Me.pctBtnPdfSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnPdfSave.Image = My.Resources.Resources.pdfOFF
        Me.pctBtnPdfSave.Location = New System.Drawing.Point(30, 40)
        Me.pctBtnPdfSave.Name = "pctBtnPdfSave"
        Me.pctBtnPdfSave.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnPdfSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnPdfSave.TabIndex = 28
        Me.pctBtnPdfSave.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(71, 169)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(360, 147)
        Me.PictureBox8.TabIndex = 80
        Me.PictureBox8.TabStop = False
        '
        'pctBtnReload
        '
        Me.pctBtnReload.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnReload.Image = My.Resources.Resources.reloadOFF
        Me.pctBtnReload.Location = New System.Drawing.Point(24, 37)
        Me.pctBtnReload.Name = "pctBtnReload"
        Me.pctBtnReload.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnReload.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnReload.TabIndex = 44
        Me.pctBtnReload.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(93, 235)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(318, 46)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 85
        Me.PictureBox2.TabStop = False
        '
        'pctBtnTag
        '
        Me.pctBtnTag.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnTag.Image = My.Resources.Resources.tag
        Me.pctBtnTag.Location = New System.Drawing.Point(24, 46)
        Me.pctBtnTag.Name = "pctBtnTag"
        Me.pctBtnTag.Size = New System.Drawing.Size(35, 22)
        Me.pctBtnTag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnTag.TabIndex = 41
        Me.pctBtnTag.TabStop = False
        '
        'pctBtnHelp
        '
        Me.pctBtnHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnHelp.Image = My.Resources.Resources.hintOFF
        Me.pctBtnHelp.Location = New System.Drawing.Point(24, 37)
        Me.pctBtnHelp.Name = "pctBtnHelp"
        Me.pctBtnHelp.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnHelp.TabIndex = 81
        Me.pctBtnHelp.TabStop = False
        '
        'pctBtnExit
        '
        Me.pctBtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnExit.Image = CType(resources.GetObject("pctBtnExit.Image"), System.Drawing.Image)
        Me.pctBtnExit.Location = New System.Drawing.Point(24, 101)
        Me.pctBtnExit.Name = "pctBtnExit"
        Me.pctBtnExit.Size = New System.Drawing.Size(34, 39)
        Me.pctBtnExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnExit.TabIndex = 80
        Me.pctBtnExit.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(690, 373)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 96
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox7.Image = My.Resources.Resources.underLineOFF
        Me.PictureBox7.Location = New System.Drawing.Point(141, 153)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 69
        Me.PictureBox7.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox9.Image = My.Resources.Resources.squareOFF
        Me.PictureBox9.Location = New System.Drawing.Point(92, 153)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 67
        Me.PictureBox9.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox11.Image = My.Resources.Resources.parretOFF
        Me.PictureBox11.Location = New System.Drawing.Point(55, 222)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 65
        Me.PictureBox11.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox16.Image = My.Resources.Resources.mojiOFF
        Me.PictureBox16.Location = New System.Drawing.Point(248, 153)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 64
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox17.Image = My.Resources.Resources.eraseOFF
        Me.PictureBox17.Location = New System.Drawing.Point(195, 153)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 63
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox18.Image = My.Resources.Resources.penOFF
        Me.PictureBox18.Location = New System.Drawing.Point(41, 153)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 62
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox19.Image = My.Resources.Resources.parretOFF
        Me.PictureBox19.Location = New System.Drawing.Point(145, 262)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 65
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox20.Image = My.Resources.Resources.eraseOFF
        Me.PictureBox20.Location = New System.Drawing.Point(145, 223)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 63
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox21.Image = My.Resources.Resources.penOFF
        Me.PictureBox21.Location = New System.Drawing.Point(30, 40)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 62
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox22.Image = My.Resources.Resources.parretOFF
        Me.PictureBox22.Location = New System.Drawing.Point(123, 261)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 93
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox23.Image = My.Resources.Resources.eraseOFF
        Me.PictureBox23.Location = New System.Drawing.Point(123, 222)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 92
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox24.Image = My.Resources.Resources.underLineOFF
        Me.PictureBox24.Location = New System.Drawing.Point(24, 67)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.TabIndex = 69
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox25.Image = My.Resources.Resources.squareOFF
        Me.PictureBox25.Location = New System.Drawing.Point(24, 33)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox25.TabIndex = 67
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox26.Image = My.Resources.Resources.underLineOFF
        Me.PictureBox26.Location = New System.Drawing.Point(39, 207)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox26.TabIndex = 69
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox27.Image = My.Resources.Resources.squareOFF
        Me.PictureBox27.Location = New System.Drawing.Point(39, 170)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox27.TabIndex = 67
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox28.Image = My.Resources.Resources.parretOFF
        Me.PictureBox28.Location = New System.Drawing.Point(296, 10)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox28.TabIndex = 65
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox29.Image = My.Resources.Resources.mojiOFF
        Me.PictureBox29.Location = New System.Drawing.Point(257, 10)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox29.TabIndex = 64
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox30.Image = My.Resources.Resources.eraseOFF
        Me.PictureBox30.Location = New System.Drawing.Point(335, 10)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox30.TabIndex = 63
        Me.PictureBox30.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox33.Image = My.Resources.Resources.underLineOFF
        Me.PictureBox33.Location = New System.Drawing.Point(141, 153)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox33.TabIndex = 69
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox34.Image = My.Resources.Resources.squareOFF
        Me.PictureBox34.Location = New System.Drawing.Point(92, 153)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox34.TabIndex = 67
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox35.Image = My.Resources.Resources.parretOFF
        Me.PictureBox35.Location = New System.Drawing.Point(63, 208)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox35.TabIndex = 65
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox36.Image = My.Resources.Resources.mojiOFF
        Me.PictureBox36.Location = New System.Drawing.Point(248, 153)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox36.TabIndex = 64
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox37.Image = My.Resources.Resources.eraseOFF
        Me.PictureBox37.Location = New System.Drawing.Point(195, 153)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox37.TabIndex = 63
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox38.Image = My.Resources.Resources.penOFF
        Me.PictureBox38.Location = New System.Drawing.Point(41, 153)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox38.TabIndex = 62
        Me.PictureBox38.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label169)
        Me.Panel4.Controls.Add(Me.Label167)
        Me.Panel4.Controls.Add(Me.Label168)
        Me.Panel4.Controls.Add(Me.Label166)
        Me.Panel4.Controls.Add(Me.Label164)
        Me.Panel4.Controls.Add(Me.Label165)
        Me.Panel4.Controls.Add(Me.Label162)
        Me.Panel4.Controls.Add(Me.Label163)
        Me.Panel4.Controls.Add(Me.Label160)
        Me.Panel4.Controls.Add(Me.Label161)
        Me.Panel4.Controls.Add(Me.Label159)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.Label157)
        Me.Panel4.Location = New System.Drawing.Point(5, 125)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(194, 239)
        Me.Panel4.TabIndex = 143
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label169.Location = New System.Drawing.Point(12, 214)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(161, 11)
        Me.Label169.TabIndex = 155
        Me.Label169.Text = "消えませんので、ご了承ください。"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label167.Location = New System.Drawing.Point(12, 201)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(138, 11)
        Me.Label167.TabIndex = 154
        Me.Label167.Text = "製品版へ移行された場合も"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label168.Location = New System.Drawing.Point(12, 188)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(170, 11)
        Me.Label168.TabIndex = 153
        Me.Label168.Text = "いったん作成されたPDF上のロゴは"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label166.Location = New System.Drawing.Point(12, 166)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(152, 11)
        Me.Label166.TabIndex = 152
        Me.Label166.Text = "サンプルワークス社名ロゴが表示されます。"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label164.Location = New System.Drawing.Point(12, 153)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(176, 11)
        Me.Label164.TabIndex = 151
        Me.Label164.Text = "なお、体験版で作成されたPDFには"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.DarkRed
        Me.Label165.Location = New System.Drawing.Point(25, 132)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(54, 11)
        Me.Label165.TabIndex = 150
        Me.Label165.Text = "・タグ入力"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.DarkRed
        Me.Label162.Location = New System.Drawing.Point(25, 117)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(152, 11)
        Me.Label162.TabIndex = 149
        Me.Label162.Text = "・ツリービューからのファイル選択"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.DarkRed
        Me.Label163.Location = New System.Drawing.Point(25, 103)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(131, 11)
        Me.Label163.TabIndex = 148
        Me.Label163.Text = "・らくがきツールの太さ変更"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.DarkRed
        Me.Label160.Location = New System.Drawing.Point(25, 89)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(110, 11)
        Me.Label160.TabIndex = 147
        Me.Label160.Text = "・らくがきツールの下線"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.DarkRed
        Me.Label161.Location = New System.Drawing.Point(25, 75)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(133, 11)
        Me.Label161.TabIndex = 146
        Me.Label161.Text = "・らくがきツールの囲み四角"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label159.Location = New System.Drawing.Point(14, 54)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(104, 11)
        Me.Label159.TabIndex = 145
        Me.Label159.Text = "お使いいただけます。"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(13, 41)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(140, 11)
        Me.Label57.TabIndex = 144
        Me.Label57.Text = "以下の機能は製品版でのみ"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label157.Location = New System.Drawing.Point(12, 17)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(133, 11)
        Me.Label157.TabIndex = 143
        Me.Label157.Text = "※体験版での制限事項※"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.DarkRed
        Me.Label170.Location = New System.Drawing.Point(46, 79)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(65, 11)
        Me.Label170.TabIndex = 144
        Me.Label170.Text = "＜体験版＞"
        '
        'FrmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(837, 554)
        Me.Controls.Add(Me.TabHelp)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmHelp"
        Me.Text = "InClip( Help ) － Sample Works Co.Ltd."
        Me.TabPage1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.HelpPolicy.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.HelpTag.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.HelpReload.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.HelpSave.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.HelpDraw.ResumeLayout(False)
        Me.PnlDrawHelp.ResumeLayout(False)
        Me.PnlDrawHelp.PerformLayout()
        Me.HelpContents.ResumeLayout(False)
        Me.HelpContents.PerformLayout()
        Me.TabHelp.ResumeLayout(False)
        Me.HelpOverview.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.HelpSearch.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.HelpOther.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctG_SelColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctSquare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctMoji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctErase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnSaveSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnPdfSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnReload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnTag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblPenSize As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblPenHelp5 As System.Windows.Forms.Label
    Friend WithEvents lblPenHelp3 As System.Windows.Forms.Label
    Friend WithEvents lblPenHelp2 As System.Windows.Forms.Label
    Friend WithEvents lblMoji As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents lblSquare As System.Windows.Forms.Label
    Friend WithEvents lblPen As System.Windows.Forms.Label
    Friend WithEvents lblDrawHelp2 As System.Windows.Forms.Label
    Friend WithEvents lblDrawHelp As System.Windows.Forms.Label
    Friend WithEvents HelpContents As System.Windows.Forms.TabPage
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblSubTitle As System.Windows.Forms.Label
    Friend WithEvents TabHelp As System.Windows.Forms.TabControl
    Friend WithEvents HelpOverview As System.Windows.Forms.TabPage
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents HelpSearch As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents HelpOther As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctG_SelColor As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctLine As System.Windows.Forms.PictureBox
    Friend WithEvents pctSquare As System.Windows.Forms.PictureBox
    Friend WithEvents pctMoji As System.Windows.Forms.PictureBox
    Friend WithEvents pctErase As System.Windows.Forms.PictureBox
    Friend WithEvents pctPen As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnHelp As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnExit As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
End Class
