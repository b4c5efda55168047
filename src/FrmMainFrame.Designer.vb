<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMainFrame
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMainFrame))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtTag = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pctBtnLine = New System.Windows.Forms.PictureBox()
        Me.pctBtnHelp = New System.Windows.Forms.PictureBox()
        Me.pctBtnShape = New System.Windows.Forms.PictureBox()
        Me.pctBtnSelColor = New System.Windows.Forms.PictureBox()
        Me.pctBtnColor = New System.Windows.Forms.PictureBox()
        Me.pctBtnReload = New System.Windows.Forms.PictureBox()
        Me.pctBtnTag = New System.Windows.Forms.PictureBox()
        Me.pctBtnExit = New System.Windows.Forms.PictureBox()
        Me.pctBtnSaveSet = New System.Windows.Forms.PictureBox()
        Me.pctBtnMoji = New System.Windows.Forms.PictureBox()
        Me.pctBtnEraser = New System.Windows.Forms.PictureBox()
        Me.pctBtnPdfSave = New System.Windows.Forms.PictureBox()
        Me.pctBtnPen = New System.Windows.Forms.PictureBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.cmbPenSize = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pctLine8 = New System.Windows.Forms.PictureBox()
        Me.pctLine7 = New System.Windows.Forms.PictureBox()
        Me.pctLine2 = New System.Windows.Forms.PictureBox()
        Me.pctLine3 = New System.Windows.Forms.PictureBox()
        Me.pctLine6 = New System.Windows.Forms.PictureBox()
        Me.pctLine5 = New System.Windows.Forms.PictureBox()
        Me.pctLine4 = New System.Windows.Forms.PictureBox()
        Me.pctLine1 = New System.Windows.Forms.PictureBox()
        CType(Me.pctBtnLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnShape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnSelColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnReload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnTag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnSaveSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnMoji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnEraser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnPdfSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBtnPen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(143, 68)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(800, 600)
        Me.Panel2.TabIndex = 1
        '
        'txtTag
        '
        Me.txtTag.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtTag.Enabled = False
        Me.txtTag.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTag.Location = New System.Drawing.Point(499, 32)
        Me.txtTag.Name = "txtTag"
        Me.txtTag.Size = New System.Drawing.Size(342, 22)
        Me.txtTag.TabIndex = 31
        '
        'pctBtnLine
        '
        Me.pctBtnLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnLine.Enabled = False
        Me.pctBtnLine.Image = My.Resources.Resources.underLinedisable
        Me.pctBtnLine.Location = New System.Drawing.Point(93, 19)
        Me.pctBtnLine.Name = "pctBtnLine"
        Me.pctBtnLine.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnLine.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnLine.TabIndex = 61
        Me.pctBtnLine.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnLine, "図形")
        '
        'pctBtnHelp
        '
        Me.pctBtnHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnHelp.Image = My.Resources.Resources.hintOFF
        Me.pctBtnHelp.Location = New System.Drawing.Point(865, 21)
        Me.pctBtnHelp.Name = "pctBtnHelp"
        Me.pctBtnHelp.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnHelp.TabIndex = 62
        Me.pctBtnHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnHelp, "図形")
        '
        'pctBtnShape
        '
        Me.pctBtnShape.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnShape.Enabled = False
        Me.pctBtnShape.Image = My.Resources.Resources.squaredisable
        Me.pctBtnShape.Location = New System.Drawing.Point(54, 19)
        Me.pctBtnShape.Name = "pctBtnShape"
        Me.pctBtnShape.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnShape.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnShape.TabIndex = 55
        Me.pctBtnShape.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnShape, "図形")
        '
        'pctBtnSelColor
        '
        Me.pctBtnSelColor.BackColor = System.Drawing.Color.Red
        Me.pctBtnSelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctBtnSelColor.Location = New System.Drawing.Point(272, 34)
        Me.pctBtnSelColor.Name = "pctBtnSelColor"
        Me.pctBtnSelColor.Size = New System.Drawing.Size(8, 8)
        Me.pctBtnSelColor.TabIndex = 29
        Me.pctBtnSelColor.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnSelColor, "カラーパレット")
        '
        'pctBtnColor
        '
        Me.pctBtnColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnColor.Image = My.Resources.Resources.parretOFF
        Me.pctBtnColor.Location = New System.Drawing.Point(259, 20)
        Me.pctBtnColor.Name = "pctBtnColor"
        Me.pctBtnColor.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnColor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnColor.TabIndex = 47
        Me.pctBtnColor.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnColor, "カラーパレット")
        '
        'pctBtnReload
        '
        Me.pctBtnReload.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnReload.Image = My.Resources.Resources.reloadOFF
        Me.pctBtnReload.Location = New System.Drawing.Point(415, 20)
        Me.pctBtnReload.Name = "pctBtnReload"
        Me.pctBtnReload.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnReload.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnReload.TabIndex = 43
        Me.pctBtnReload.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnReload, "再読み込み")
        '
        'pctBtnTag
        '
        Me.pctBtnTag.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnTag.Image = My.Resources.Resources.tag
        Me.pctBtnTag.Location = New System.Drawing.Point(464, 32)
        Me.pctBtnTag.Name = "pctBtnTag"
        Me.pctBtnTag.Size = New System.Drawing.Size(35, 22)
        Me.pctBtnTag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnTag.TabIndex = 40
        Me.pctBtnTag.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnTag, "タグのヘルプ")
        '
        'pctBtnExit
        '
        Me.pctBtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnExit.Image = CType(resources.GetObject("pctBtnExit.Image"), System.Drawing.Image)
        Me.pctBtnExit.Location = New System.Drawing.Point(904, 19)
        Me.pctBtnExit.Name = "pctBtnExit"
        Me.pctBtnExit.Size = New System.Drawing.Size(39, 39)
        Me.pctBtnExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnExit.TabIndex = 33
        Me.pctBtnExit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnExit, "画面を閉じる")
        '
        'pctBtnSaveSet
        '
        Me.pctBtnSaveSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnSaveSet.Image = My.Resources.Resources.treeOFF
        Me.pctBtnSaveSet.Location = New System.Drawing.Point(337, 20)
        Me.pctBtnSaveSet.Name = "pctBtnSaveSet"
        Me.pctBtnSaveSet.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnSaveSet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnSaveSet.TabIndex = 32
        Me.pctBtnSaveSet.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnSaveSet, "保存先設定")
        '
        'pctBtnMoji
        '
        Me.pctBtnMoji.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnMoji.Image = My.Resources.Resources.mojiOFF
        Me.pctBtnMoji.Location = New System.Drawing.Point(220, 20)
        Me.pctBtnMoji.Name = "pctBtnMoji"
        Me.pctBtnMoji.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnMoji.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnMoji.TabIndex = 30
        Me.pctBtnMoji.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnMoji, "テキスト")
        '
        'pctBtnEraser
        '
        Me.pctBtnEraser.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnEraser.Image = My.Resources.Resources.eraseOFF
        Me.pctBtnEraser.Location = New System.Drawing.Point(298, 20)
        Me.pctBtnEraser.Name = "pctBtnEraser"
        Me.pctBtnEraser.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnEraser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnEraser.TabIndex = 28
        Me.pctBtnEraser.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnEraser, "消しゴム")
        '
        'pctBtnPdfSave
        '
        Me.pctBtnPdfSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnPdfSave.Image = My.Resources.Resources.pdfOFF
        Me.pctBtnPdfSave.Location = New System.Drawing.Point(376, 20)
        Me.pctBtnPdfSave.Name = "pctBtnPdfSave"
        Me.pctBtnPdfSave.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnPdfSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnPdfSave.TabIndex = 27
        Me.pctBtnPdfSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnPdfSave, "PDF作成")
        '
        'pctBtnPen
        '
        Me.pctBtnPen.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctBtnPen.Image = My.Resources.Resources.penOFF
        Me.pctBtnPen.Location = New System.Drawing.Point(15, 19)
        Me.pctBtnPen.Name = "pctBtnPen"
        Me.pctBtnPen.Size = New System.Drawing.Size(34, 34)
        Me.pctBtnPen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctBtnPen.TabIndex = 25
        Me.pctBtnPen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pctBtnPen, "ペン")
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TreeView1.Enabled = False
        Me.TreeView1.Location = New System.Drawing.Point(12, 68)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(114, 600)
        Me.TreeView1.TabIndex = 46
        '
        'cmbPenSize
        '
        Me.cmbPenSize.BackColor = System.Drawing.SystemColors.MenuBar
        Me.cmbPenSize.Enabled = False
        Me.cmbPenSize.FormattingEnabled = True
        Me.cmbPenSize.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbPenSize.Location = New System.Drawing.Point(134, 35)
        Me.cmbPenSize.Name = "cmbPenSize"
        Me.cmbPenSize.Size = New System.Drawing.Size(56, 20)
        Me.cmbPenSize.TabIndex = 54
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(133, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "[線の太さ]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(465, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "[タグ] ファイルに埋め込むキーワード"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox1.Image = My.Resources.Resources.separate
        Me.PictureBox1.Location = New System.Drawing.Point(88, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(5, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox4.Image = My.Resources.Resources.separate
        Me.PictureBox4.Location = New System.Drawing.Point(860, 22)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(5, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 64
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.separate
        Me.PictureBox5.Location = New System.Drawing.Point(899, 22)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(5, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 63
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.PictureBox3.Image = My.Resources.Resources.separate
        Me.PictureBox3.Location = New System.Drawing.Point(126, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(5, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 60
        Me.PictureBox3.TabStop = False
        '
        'pctLine8
        '
        Me.pctLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine8.Image = My.Resources.Resources.separate
        Me.pctLine8.Location = New System.Drawing.Point(449, 21)
        Me.pctLine8.Name = "pctLine8"
        Me.pctLine8.Size = New System.Drawing.Size(5, 32)
        Me.pctLine8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLine8.TabIndex = 44
        Me.pctLine8.TabStop = False
        '
        'pctLine7
        '
        Me.pctLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine7.Image = My.Resources.Resources.separate
        Me.pctLine7.Location = New System.Drawing.Point(410, 21)
        Me.pctLine7.Name = "pctLine7"
        Me.pctLine7.Size = New System.Drawing.Size(5, 32)
        Me.pctLine7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLine7.TabIndex = 42
        Me.pctLine7.TabStop = False
        '
        'pctLine2
        '
        Me.pctLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine2.Image = My.Resources.Resources.separate
        Me.pctLine2.Location = New System.Drawing.Point(49, 20)
        Me.pctLine2.Name = "pctLine2"
        Me.pctLine2.Size = New System.Drawing.Size(5, 32)
        Me.pctLine2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLine2.TabIndex = 38
        Me.pctLine2.TabStop = False
        '
        'pctLine3
        '
        Me.pctLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine3.Image = My.Resources.Resources.separate
        Me.pctLine3.Location = New System.Drawing.Point(254, 21)
        Me.pctLine3.Name = "pctLine3"
        Me.pctLine3.Size = New System.Drawing.Size(5, 32)
        Me.pctLine3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLine3.TabIndex = 37
        Me.pctLine3.TabStop = False
        '
        'pctLine6
        '
        Me.pctLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine6.Image = My.Resources.Resources.separate
        Me.pctLine6.Location = New System.Drawing.Point(371, 21)
        Me.pctLine6.Name = "pctLine6"
        Me.pctLine6.Size = New System.Drawing.Size(5, 32)
        Me.pctLine6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLine6.TabIndex = 36
        Me.pctLine6.TabStop = False
        '
        'pctLine5
        '
        Me.pctLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine5.Image = My.Resources.Resources.separate
        Me.pctLine5.Location = New System.Drawing.Point(332, 21)
        Me.pctLine5.Name = "pctLine5"
        Me.pctLine5.Size = New System.Drawing.Size(5, 32)
        Me.pctLine5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLine5.TabIndex = 35
        Me.pctLine5.TabStop = False
        '
        'pctLine4
        '
        Me.pctLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine4.Image = My.Resources.Resources.separate
        Me.pctLine4.Location = New System.Drawing.Point(293, 21)
        Me.pctLine4.Name = "pctLine4"
        Me.pctLine4.Size = New System.Drawing.Size(5, 32)
        Me.pctLine4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLine4.TabIndex = 34
        Me.pctLine4.TabStop = False
        '
        'pctLine1
        '
        Me.pctLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pctLine1.Image = My.Resources.Resources.separate
        Me.pctLine1.Location = New System.Drawing.Point(215, 21)
        Me.pctLine1.Name = "pctLine1"
        Me.pctLine1.Size = New System.Drawing.Size(5, 32)
        Me.pctLine1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLine1.TabIndex = 26
        Me.pctLine1.TabStop = False
        '
        'FrmMainFrame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(958, 683)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pctBtnLine)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.pctBtnHelp)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pctBtnShape)
        Me.Controls.Add(Me.cmbPenSize)
        Me.Controls.Add(Me.pctBtnSelColor)
        Me.Controls.Add(Me.pctBtnColor)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.pctLine8)
        Me.Controls.Add(Me.pctBtnReload)
        Me.Controls.Add(Me.pctLine7)
        Me.Controls.Add(Me.pctBtnTag)
        Me.Controls.Add(Me.pctLine2)
        Me.Controls.Add(Me.pctLine3)
        Me.Controls.Add(Me.pctLine6)
        Me.Controls.Add(Me.pctLine5)
        Me.Controls.Add(Me.pctLine4)
        Me.Controls.Add(Me.pctBtnExit)
        Me.Controls.Add(Me.pctBtnSaveSet)
        Me.Controls.Add(Me.txtTag)
        Me.Controls.Add(Me.pctBtnMoji)
        Me.Controls.Add(Me.pctBtnEraser)
        Me.Controls.Add(Me.pctBtnPdfSave)
        Me.Controls.Add(Me.pctLine1)
        Me.Controls.Add(Me.pctBtnPen)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMainFrame"
        Me.Text = "InClip － FenteTo Co.Ltd."
        CType(Me.pctBtnLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnShape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnSelColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnReload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnTag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnSaveSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnMoji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnEraser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnPdfSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBtnPen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pctLine8 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnReload As System.Windows.Forms.PictureBox
    Friend WithEvents pctLine7 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnTag As System.Windows.Forms.PictureBox
    Friend WithEvents pctLine2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctLine3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctLine6 As System.Windows.Forms.PictureBox
    Friend WithEvents pctLine5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctLine4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnSaveSet As System.Windows.Forms.PictureBox
    Friend WithEvents txtTag As System.Windows.Forms.TextBox
    Friend WithEvents pctBtnMoji As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnEraser As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnPdfSave As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnSelColor As System.Windows.Forms.PictureBox
    Friend WithEvents pctLine1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnPen As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents pctBtnColor As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmbPenSize As System.Windows.Forms.ComboBox
    Friend WithEvents pctBtnShape As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnExit As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnHelp As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctBtnLine As System.Windows.Forms.PictureBox
End Class
