Partial Class FrmTMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Me.lblShijisenAnzenritsuName = New System.Windows.Forms.Label
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tspCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tspFileOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.tspFileSave = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tspMainMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.tspAllClear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tspCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tspCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tspPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTool = New System.Windows.Forms.ToolStripMenuItem
        Me.tspTaniTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tspPowerLineMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.tspWireRopeMainte = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tspSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tspAutoSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tspVerInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtHelp = New System.Windows.Forms.RichTextBox
        Me.gpbTani = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Me.gpbShijiLineSelect = New System.Windows.Forms.GroupBox
        Me.txtShijisenAnzenritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.tclShijiSen = New System.Windows.Forms.TabControl
        Me.tabShijiRope = New System.Windows.Forms.TabPage
        Me.lblWRDanseiKeisuuTani = New System.Windows.Forms.Label
        Me.txtWRDanseiKeisuu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.dgvWireRope2 = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.clmWRSosenkei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmWRDanmenseki = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmWRSetsudanKajyuu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmWRTaniWeight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvWireRope1 = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.clmWRType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmWRLineType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmWRRopeKei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbShijiWR = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.tabShijiPL = New System.Windows.Forms.TabPage
        Me.dgvPowerLine2 = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.clmPLSenBoutyouKeisuu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmPLAllDanmenseki = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmPLChokkei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmPLTaniWeight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmPLTyoryoku = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbShijiPL = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.dgvPowerLine1 = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.clmPLSyubetsu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmPLSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmPLDanseiKeisuu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gpbSG = New System.Windows.Forms.GroupBox
        Me.txtSGSaikaPlWrChokkei = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGWind = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGHeightRenketsuRopeRealLength = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGWidthRenketsuRopeChokkei = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGMinEnsenTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGSaikaPlWrTaniWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGAvrTsurikinSpace = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGHeightRenketsuRopeTaniWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGTsurikinDanmenseki = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGWidthRenketsuRopeTaniWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtSGTsurikinWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblMinEnsenTensionTani = New System.Windows.Forms.Label
        Me.gpbMSK = New System.Windows.Forms.GroupBox
        Me.btnTestInputPL1 = New System.Windows.Forms.Button
        Me.btnTestInputWR1 = New System.Windows.Forms.Button
        Me.txtMSKSaikaPlWrChokkei = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKMaxSouteiTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKHeightRenketsuRopeRealLength = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKWidthRenketsuRopeChokkei = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblMaxSouteiKajyuuTani = New System.Windows.Forms.Label
        Me.txtMSKSaikaPlWrTaniWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKHeightRenketsuRopeTaniWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKWidthRenketsuRopeTaniWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKAvrTsurikinSpace = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKTsurikinDanmenseki = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKTsurikinWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtMSKWind = New Gslsn08.Win.Forms.TextBox_Cust
        Me.gpb01 = New System.Windows.Forms.GroupBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnGoBackMainMenu = New System.Windows.Forms.Button
        Me.gpbFile = New System.Windows.Forms.GroupBox
        Me.btnFileSave = New System.Windows.Forms.Button
        Me.btnFileOpen = New System.Windows.Forms.Button
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Me.msp.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.gpbTani.SuspendLayout()
        Me.gpbShijiLineSelect.SuspendLayout()
        Me.tclShijiSen.SuspendLayout()
        Me.tabShijiRope.SuspendLayout()
        CType(Me.dgvWireRope2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWireRope1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabShijiPL.SuspendLayout()
        CType(Me.dgvPowerLine2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPowerLine1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSG.SuspendLayout()
        Me.gpbMSK.SuspendLayout()
        Me.gpb01.SuspendLayout()
        Me.gpbFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(8, 151)
        Label4.Name = "Label3"
        Label4.Size = New System.Drawing.Size(83, 12)
        Label4.TabIndex = 4
        Label4.Text = "弾性係数 E ："
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(8, 12)
        Label3.Name = "Label4"
        Label3.Size = New System.Drawing.Size(89, 12)
        Label3.TabIndex = 6
        Label3.Text = "支持線の選択："
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(8, 12)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(89, 12)
        Label5.TabIndex = 6
        Label5.Text = "支持線の選択："
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(24, 24)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(179, 12)
        Label1.TabIndex = 0
        Label1.Text = "吊金車重量・・・　　　　 [kg]"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(246, 24)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(167, 12)
        Label2.TabIndex = 0
        Label2.Text = "吊金車断面積：　　　　 [m²]"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(24, 48)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(173, 12)
        Label6.TabIndex = 0
        Label6.Text = "平均吊金車間隔：　　　　 [m]"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(24, 99)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(389, 12)
        Label7.TabIndex = 0
        Label7.Text = "横連結ロープ単位重量・・・・　　　　 [kg/m]　直径：　　　　 [mm]"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(24, 123)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(383, 12)
        Label8.TabIndex = 0
        Label8.Text = "縦連結ロープ単位重量・・・・　　　　 [kg/m]　実長：　　　　 [m]"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(24, 147)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(389, 12)
        Label9.TabIndex = 0
        Label9.Text = "載荷電力線(ロープ)単位重量：　　　　 [kg/m]　直径：　　　　 [mm]"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(246, 48)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(89, 12)
        Label10.TabIndex = 0
        Label10.Text = "最小延線張力："
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(24, 72)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(197, 12)
        Label11.TabIndex = 2
        Label11.Text = "風　　速・・・・　　　　 [m/sec]"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(24, 27)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(173, 12)
        Label13.TabIndex = 0
        Label13.Text = "最大想定張力(Tmax)・・・・・"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(24, 51)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(269, 12)
        Label14.TabIndex = 0
        Label14.Text = "風　　速・・・・・・・・・・　　　　 [m/sec]"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(24, 75)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(251, 12)
        Label15.TabIndex = 0
        Label15.Text = "吊金車重量・・・・・・・・・　　　　 [kg]"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(24, 99)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(251, 12)
        Label16.TabIndex = 0
        Label16.Text = "吊金車断面積・・・・・・・・　　　　 [m²]"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(24, 123)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(245, 12)
        Label17.TabIndex = 0
        Label17.Text = "平均吊金車間隔・・・・・・・　　　　 [m]"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(24, 147)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(389, 12)
        Label18.TabIndex = 0
        Label18.Text = "横連結ロープ単位重量・・・・　　　　 [kg/m]　直径：　　　　 [mm]"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(24, 171)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(383, 12)
        Label19.TabIndex = 0
        Label19.Text = "縦連結ロープ単位重量・・・・　　　　 [kg/m]　実長：　　　　 [m]"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(24, 195)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(389, 12)
        Label20.TabIndex = 0
        Label20.Text = "載荷電力線(ロープ)単位重量：　　　　 [kg/m]　直径：　　　　 [mm]"
        '
        'lblShijisenAnzenritsuName
        '
        Me.lblShijisenAnzenritsuName.AutoSize = True
        Me.lblShijisenAnzenritsuName.Location = New System.Drawing.Point(32, 240)
        Me.lblShijisenAnzenritsuName.Name = "lblShijisenAnzenritsuName"
        Me.lblShijisenAnzenritsuName.Size = New System.Drawing.Size(191, 12)
        Me.lblShijisenAnzenritsuName.TabIndex = 18
        Me.lblShijisenAnzenritsuName.Text = "支持線(ロープ)の必要安全率 sf："
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmEdit, Me.tsmTool, Me.tsmHelp})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(906, 20)
        Me.msp.TabIndex = 1
        Me.msp.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspCalc, Me.ToolStripSeparator5, Me.tspFileOpen, Me.tspFileSave, Me.ToolStripSeparator2, Me.tspMainMenu})
        Me.tsmFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(66, 16)
        Me.tsmFile.Text = "ファイル(&F)"
        '
        'tspCalc
        '
        Me.tspCalc.Name = "tspCalc"
        Me.tspCalc.Size = New System.Drawing.Size(174, 22)
        Me.tspCalc.Text = "初期計算"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(171, 6)
        '
        'tspFileOpen
        '
        Me.tspFileOpen.Name = "tspFileOpen"
        Me.tspFileOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.tspFileOpen.Size = New System.Drawing.Size(174, 22)
        Me.tspFileOpen.Text = "開く"
        '
        'tspFileSave
        '
        Me.tspFileSave.Name = "tspFileSave"
        Me.tspFileSave.Size = New System.Drawing.Size(174, 22)
        Me.tspFileSave.Text = "名前を付けて保存(&A)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'tspMainMenu
        '
        Me.tspMainMenu.Name = "tspMainMenu"
        Me.tspMainMenu.Size = New System.Drawing.Size(174, 22)
        Me.tspMainMenu.Text = "メインメニューへ(&X)"
        '
        'tsmEdit
        '
        Me.tsmEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspAllClear, Me.ToolStripSeparator1, Me.tspCut, Me.tspCopy, Me.tspPaste})
        Me.tsmEdit.Name = "tsmEdit"
        Me.tsmEdit.Size = New System.Drawing.Size(56, 16)
        Me.tsmEdit.Text = "編集(&E)"
        '
        'tspAllClear
        '
        Me.tspAllClear.Name = "tspAllClear"
        Me.tspAllClear.Size = New System.Drawing.Size(171, 22)
        Me.tspAllClear.Text = "全ての入力値のクリア"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(168, 6)
        '
        'tspCut
        '
        Me.tspCut.Image = CType(resources.GetObject("tspCut.Image"), System.Drawing.Image)
        Me.tspCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspCut.Name = "tspCut"
        Me.tspCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tspCut.Size = New System.Drawing.Size(171, 22)
        Me.tspCut.Text = "切り取り"
        '
        'tspCopy
        '
        Me.tspCopy.Image = CType(resources.GetObject("tspCopy.Image"), System.Drawing.Image)
        Me.tspCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspCopy.Name = "tspCopy"
        Me.tspCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tspCopy.Size = New System.Drawing.Size(171, 22)
        Me.tspCopy.Text = "コピー"
        '
        'tspPaste
        '
        Me.tspPaste.Image = CType(resources.GetObject("tspPaste.Image"), System.Drawing.Image)
        Me.tspPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tspPaste.Name = "tspPaste"
        Me.tspPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tspPaste.Size = New System.Drawing.Size(171, 22)
        Me.tspPaste.Text = "貼り付け"
        '
        'tsmTool
        '
        Me.tsmTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspTaniTrans, Me.ToolStripSeparator3, Me.tspPowerLineMainte, Me.tspWireRopeMainte, Me.ToolStripSeparator4, Me.tspSaveSetting, Me.tspAutoSaveSetting})
        Me.tsmTool.Name = "tsmTool"
        Me.tsmTool.Size = New System.Drawing.Size(61, 16)
        Me.tsmTool.Text = "ツール(&T)"
        '
        'tspTaniTrans
        '
        Me.tspTaniTrans.Name = "tspTaniTrans"
        Me.tspTaniTrans.Size = New System.Drawing.Size(214, 22)
        Me.tspTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(211, 6)
        '
        'tspPowerLineMainte
        '
        Me.tspPowerLineMainte.Name = "tspPowerLineMainte"
        Me.tspPowerLineMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspPowerLineMainte.Text = "電力線データメンテナンス"
        '
        'tspWireRopeMainte
        '
        Me.tspWireRopeMainte.Name = "tspWireRopeMainte"
        Me.tspWireRopeMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspWireRopeMainte.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(211, 6)
        '
        'tspSaveSetting
        '
        Me.tspSaveSetting.Name = "tspSaveSetting"
        Me.tspSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tspSaveSetting.Text = "設定の保存"
        '
        'tspAutoSaveSetting
        '
        Me.tspAutoSaveSetting.Checked = True
        Me.tspAutoSaveSetting.CheckOnClick = True
        Me.tspAutoSaveSetting.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tspAutoSaveSetting.Name = "tspAutoSaveSetting"
        Me.tspAutoSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tspAutoSaveSetting.Text = "設定の自動保存"
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspVerInfo})
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Size = New System.Drawing.Size(62, 16)
        Me.tsmHelp.Text = "ヘルプ(&H)"
        '
        'tspVerInfo
        '
        Me.tspVerInfo.Name = "tspVerInfo"
        Me.tspVerInfo.Size = New System.Drawing.Size(161, 22)
        Me.tspVerInfo.Text = "バージョン情報(&A)..."
        '
        'gpbMessage
        '
        Me.gpbMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMessage.Controls.Add(Me.rtxtHelp)
        Me.gpbMessage.Location = New System.Drawing.Point(456, 24)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(440, 200)
        Me.gpbMessage.TabIndex = 14
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtHelp
        '
        Me.rtxtHelp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtxtHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtHelp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtHelp.ForeColor = System.Drawing.Color.Black
        Me.rtxtHelp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.rtxtHelp.Location = New System.Drawing.Point(8, 16)
        Me.rtxtHelp.Name = "rtxtHelp"
        Me.rtxtHelp.ReadOnly = True
        Me.rtxtHelp.Size = New System.Drawing.Size(424, 176)
        Me.rtxtHelp.TabIndex = 59
        Me.rtxtHelp.TabStop = False
        Me.rtxtHelp.Text = ""
        '
        'gpbTani
        '
        Me.gpbTani.Controls.Add(Me.rdoCgs)
        Me.gpbTani.Controls.Add(Me.rdoSi)
        Me.gpbTani.Location = New System.Drawing.Point(8, 24)
        Me.gpbTani.Name = "gpbTani"
        Me.gpbTani.Size = New System.Drawing.Size(440, 40)
        Me.gpbTani.TabIndex = 0
        Me.gpbTani.TabStop = False
        Me.gpbTani.Text = "入力単位の切替"
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(248, 16)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(125, 16)
        Me.rdoCgs.TabIndex = 1
        Me.rdoCgs.TabStop = True
        Me.rdoCgs.Text = "CGS単位系 [ kgf ]"
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(64, 16)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(113, 16)
        Me.rdoSi.TabIndex = 0
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系 [ kN ]"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'gpbShijiLineSelect
        '
        Me.gpbShijiLineSelect.Controls.Add(Me.txtShijisenAnzenritsu)
        Me.gpbShijiLineSelect.Controls.Add(Me.lblShijisenAnzenritsuName)
        Me.gpbShijiLineSelect.Controls.Add(Me.tclShijiSen)
        Me.gpbShijiLineSelect.Location = New System.Drawing.Point(8, 72)
        Me.gpbShijiLineSelect.Name = "gpbShijiLineSelect"
        Me.gpbShijiLineSelect.Size = New System.Drawing.Size(440, 264)
        Me.gpbShijiLineSelect.TabIndex = 1
        Me.gpbShijiLineSelect.TabStop = False
        Me.gpbShijiLineSelect.Text = "支持線の選択"
        '
        'txtShijisenAnzenritsu
        '
        Me.txtShijisenAnzenritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShijisenAnzenritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtShijisenAnzenritsu.Location = New System.Drawing.Point(224, 237)
        Me.txtShijisenAnzenritsu.MaxLength = 4
        Me.txtShijisenAnzenritsu.Memo = Nothing
        Me.txtShijisenAnzenritsu.Name = "txtShijisenAnzenritsu"
        Me.txtShijisenAnzenritsu.Name2 = "支持線の安全率 sf"
        Me.txtShijisenAnzenritsu.Size = New System.Drawing.Size(48, 19)
        Me.txtShijisenAnzenritsu.TabIndex = 1
        Me.txtShijisenAnzenritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tclShijiSen
        '
        Me.tclShijiSen.Controls.Add(Me.tabShijiRope)
        Me.tclShijiSen.Controls.Add(Me.tabShijiPL)
        Me.tclShijiSen.ItemSize = New System.Drawing.Size(144, 25)
        Me.tclShijiSen.Location = New System.Drawing.Point(16, 24)
        Me.tclShijiSen.Name = "tclShijiSen"
        Me.tclShijiSen.SelectedIndex = 0
        Me.tclShijiSen.Size = New System.Drawing.Size(408, 208)
        Me.tclShijiSen.TabIndex = 0
        '
        'tabShijiRope
        '
        Me.tabShijiRope.BackColor = System.Drawing.SystemColors.Control
        Me.tabShijiRope.Controls.Add(Me.lblWRDanseiKeisuuTani)
        Me.tabShijiRope.Controls.Add(Label3)
        Me.tabShijiRope.Controls.Add(Me.txtWRDanseiKeisuu)
        Me.tabShijiRope.Controls.Add(Label4)
        Me.tabShijiRope.Controls.Add(Me.dgvWireRope2)
        Me.tabShijiRope.Controls.Add(Me.dgvWireRope1)
        Me.tabShijiRope.Controls.Add(Me.cmbShijiWR)
        Me.tabShijiRope.Location = New System.Drawing.Point(4, 29)
        Me.tabShijiRope.Margin = New System.Windows.Forms.Padding(0)
        Me.tabShijiRope.Name = "tabShijiRope"
        Me.tabShijiRope.Padding = New System.Windows.Forms.Padding(3)
        Me.tabShijiRope.Size = New System.Drawing.Size(400, 175)
        Me.tabShijiRope.TabIndex = 0
        Me.tabShijiRope.Text = "■支持線はロープ"
        '
        'lblWRDanseiKeisuuTani
        '
        Me.lblWRDanseiKeisuuTani.AutoSize = True
        Me.lblWRDanseiKeisuuTani.Location = New System.Drawing.Point(168, 151)
        Me.lblWRDanseiKeisuuTani.Name = "lblWRDanseiKeisuuTani"
        Me.lblWRDanseiKeisuuTani.Size = New System.Drawing.Size(101, 12)
        Me.lblWRDanseiKeisuuTani.TabIndex = 7
        Me.lblWRDanseiKeisuuTani.Text = "× 10³ [kgf/mm²]"
        '
        'txtWRDanseiKeisuu
        '
        Me.txtWRDanseiKeisuu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtWRDanseiKeisuu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtWRDanseiKeisuu.Location = New System.Drawing.Point(94, 148)
        Me.txtWRDanseiKeisuu.MaxLength = 6
        Me.txtWRDanseiKeisuu.Memo = Nothing
        Me.txtWRDanseiKeisuu.Name = "txtWRDanseiKeisuu"
        Me.txtWRDanseiKeisuu.Name2 = "弾性係数 E"
        Me.txtWRDanseiKeisuu.Size = New System.Drawing.Size(72, 19)
        Me.txtWRDanseiKeisuu.TabIndex = 1
        Me.txtWRDanseiKeisuu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvWireRope2
        '
        Me.dgvWireRope2.AllowUserToAddRows = False
        Me.dgvWireRope2.AllowUserToDeleteRows = False
        Me.dgvWireRope2.AllowUserToResizeColumns = False
        Me.dgvWireRope2.AllowUserToResizeRows = False
        Me.dgvWireRope2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvWireRope2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvWireRope2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvWireRope2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvWireRope2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmWRSosenkei, Me.clmWRDanmenseki, Me.clmWRSetsudanKajyuu, Me.clmWRTaniWeight})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvWireRope2.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvWireRope2.Enabled = False
        Me.dgvWireRope2.EnableHeadersVisualStyles = False
        Me.dgvWireRope2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvWireRope2.Location = New System.Drawing.Point(8, 96)
        Me.dgvWireRope2.Name = "dgvWireRope2"
        Me.dgvWireRope2.RowHeadersVisible = False
        Me.dgvWireRope2.RowTemplate.Height = 21
        Me.dgvWireRope2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvWireRope2.Size = New System.Drawing.Size(376, 45)
        Me.dgvWireRope2.TabIndex = 3
        '
        'clmWRSosenkei
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmWRSosenkei.DefaultCellStyle = DataGridViewCellStyle16
        Me.clmWRSosenkei.HeaderText = "上層素線径"
        Me.clmWRSosenkei.Name = "clmWRSosenkei"
        Me.clmWRSosenkei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmWRSosenkei.Width = 88
        '
        'clmWRDanmenseki
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmWRDanmenseki.DefaultCellStyle = DataGridViewCellStyle23
        Me.clmWRDanmenseki.HeaderText = "断面積"
        Me.clmWRDanmenseki.Name = "clmWRDanmenseki"
        Me.clmWRDanmenseki.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmWRDanmenseki.Width = 88
        '
        'clmWRSetsudanKajyuu
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmWRSetsudanKajyuu.DefaultCellStyle = DataGridViewCellStyle24
        Me.clmWRSetsudanKajyuu.HeaderText = "切断荷重"
        Me.clmWRSetsudanKajyuu.Name = "clmWRSetsudanKajyuu"
        Me.clmWRSetsudanKajyuu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmWRSetsudanKajyuu.Width = 88
        '
        'clmWRTaniWeight
        '
        Me.clmWRTaniWeight.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmWRTaniWeight.DefaultCellStyle = DataGridViewCellStyle25
        Me.clmWRTaniWeight.HeaderText = "単位重量"
        Me.clmWRTaniWeight.Name = "clmWRTaniWeight"
        Me.clmWRTaniWeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgvWireRope1
        '
        Me.dgvWireRope1.AllowUserToAddRows = False
        Me.dgvWireRope1.AllowUserToDeleteRows = False
        Me.dgvWireRope1.AllowUserToResizeColumns = False
        Me.dgvWireRope1.AllowUserToResizeRows = False
        Me.dgvWireRope1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvWireRope1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvWireRope1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dgvWireRope1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvWireRope1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmWRType, Me.clmWRLineType, Me.clmWRRopeKei})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvWireRope1.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvWireRope1.Enabled = False
        Me.dgvWireRope1.EnableHeadersVisualStyles = False
        Me.dgvWireRope1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvWireRope1.Location = New System.Drawing.Point(8, 40)
        Me.dgvWireRope1.Name = "dgvWireRope1"
        Me.dgvWireRope1.RowHeadersVisible = False
        Me.dgvWireRope1.RowTemplate.Height = 21
        Me.dgvWireRope1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvWireRope1.Size = New System.Drawing.Size(376, 45)
        Me.dgvWireRope1.TabIndex = 3
        '
        'clmWRType
        '
        Me.clmWRType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clmWRType.DefaultCellStyle = DataGridViewCellStyle27
        Me.clmWRType.HeaderText = "種　　別"
        Me.clmWRType.Name = "clmWRType"
        Me.clmWRType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmWRLineType
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clmWRLineType.DefaultCellStyle = DataGridViewCellStyle28
        Me.clmWRLineType.HeaderText = "線種別"
        Me.clmWRLineType.Name = "clmWRLineType"
        Me.clmWRLineType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmWRLineType.Width = 60
        '
        'clmWRRopeKei
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmWRRopeKei.DefaultCellStyle = DataGridViewCellStyle3
        Me.clmWRRopeKei.HeaderText = "ロープ径"
        Me.clmWRRopeKei.Name = "clmWRRopeKei"
        Me.clmWRRopeKei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmWRRopeKei.Width = 65
        '
        'cmbShijiWR
        '
        Me.cmbShijiWR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShijiWR.FormattingEnabled = True
        Me.cmbShijiWR.Location = New System.Drawing.Point(104, 8)
        Me.cmbShijiWR.Memo = Nothing
        Me.cmbShijiWR.Name = "cmbShijiWR"
        Me.cmbShijiWR.Name2 = "支持線(ロープ)"
        Me.cmbShijiWR.Size = New System.Drawing.Size(280, 20)
        Me.cmbShijiWR.TabIndex = 0
        Me.cmbShijiWR.ValueMember2 = Nothing
        Me.cmbShijiWR.ValueMember3 = Nothing
        Me.cmbShijiWR.ValueMember4 = Nothing
        Me.cmbShijiWR.ValueMember5 = Nothing
        '
        'tabShijiPL
        '
        Me.tabShijiPL.BackColor = System.Drawing.SystemColors.Control
        Me.tabShijiPL.Controls.Add(Label5)
        Me.tabShijiPL.Controls.Add(Me.dgvPowerLine2)
        Me.tabShijiPL.Controls.Add(Me.cmbShijiPL)
        Me.tabShijiPL.Controls.Add(Me.dgvPowerLine1)
        Me.tabShijiPL.Location = New System.Drawing.Point(4, 29)
        Me.tabShijiPL.Margin = New System.Windows.Forms.Padding(0)
        Me.tabShijiPL.Name = "tabShijiPL"
        Me.tabShijiPL.Padding = New System.Windows.Forms.Padding(3)
        Me.tabShijiPL.Size = New System.Drawing.Size(400, 175)
        Me.tabShijiPL.TabIndex = 1
        Me.tabShijiPL.Text = "■支持線は電力線"
        '
        'dgvPowerLine2
        '
        Me.dgvPowerLine2.AllowUserToAddRows = False
        Me.dgvPowerLine2.AllowUserToDeleteRows = False
        Me.dgvPowerLine2.AllowUserToResizeColumns = False
        Me.dgvPowerLine2.AllowUserToResizeRows = False
        Me.dgvPowerLine2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvPowerLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPowerLine2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvPowerLine2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvPowerLine2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmPLSenBoutyouKeisuu, Me.clmPLAllDanmenseki, Me.clmPLChokkei, Me.clmPLTaniWeight, Me.clmPLTyoryoku})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPowerLine2.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgvPowerLine2.Enabled = False
        Me.dgvPowerLine2.EnableHeadersVisualStyles = False
        Me.dgvPowerLine2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvPowerLine2.Location = New System.Drawing.Point(8, 112)
        Me.dgvPowerLine2.Name = "dgvPowerLine2"
        Me.dgvPowerLine2.RowHeadersVisible = False
        Me.dgvPowerLine2.RowTemplate.Height = 21
        Me.dgvPowerLine2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvPowerLine2.Size = New System.Drawing.Size(376, 45)
        Me.dgvPowerLine2.TabIndex = 3
        '
        'clmPLSenBoutyouKeisuu
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmPLSenBoutyouKeisuu.DefaultCellStyle = DataGridViewCellStyle6
        Me.clmPLSenBoutyouKeisuu.HeaderText = "線膨張係数"
        Me.clmPLSenBoutyouKeisuu.Name = "clmPLSenBoutyouKeisuu"
        Me.clmPLSenBoutyouKeisuu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmPLSenBoutyouKeisuu.Width = 75
        '
        'clmPLAllDanmenseki
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmPLAllDanmenseki.DefaultCellStyle = DataGridViewCellStyle7
        Me.clmPLAllDanmenseki.HeaderText = "合計断面積"
        Me.clmPLAllDanmenseki.Name = "clmPLAllDanmenseki"
        Me.clmPLAllDanmenseki.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmPLAllDanmenseki.Width = 75
        '
        'clmPLChokkei
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmPLChokkei.DefaultCellStyle = DataGridViewCellStyle8
        Me.clmPLChokkei.HeaderText = "直径"
        Me.clmPLChokkei.Name = "clmPLChokkei"
        Me.clmPLChokkei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmPLChokkei.Width = 60
        '
        'clmPLTaniWeight
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmPLTaniWeight.DefaultCellStyle = DataGridViewCellStyle9
        Me.clmPLTaniWeight.HeaderText = "重量"
        Me.clmPLTaniWeight.Name = "clmPLTaniWeight"
        Me.clmPLTaniWeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmPLTaniWeight.Width = 80
        '
        'clmPLTyoryoku
        '
        Me.clmPLTyoryoku.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmPLTyoryoku.DefaultCellStyle = DataGridViewCellStyle11
        Me.clmPLTyoryoku.HeaderText = "張力"
        Me.clmPLTyoryoku.Name = "clmPLTyoryoku"
        Me.clmPLTyoryoku.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cmbShijiPL
        '
        Me.cmbShijiPL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShijiPL.FormattingEnabled = True
        Me.cmbShijiPL.Location = New System.Drawing.Point(104, 8)
        Me.cmbShijiPL.Memo = Nothing
        Me.cmbShijiPL.Name = "cmbShijiPL"
        Me.cmbShijiPL.Name2 = "支持線(電力線)"
        Me.cmbShijiPL.Size = New System.Drawing.Size(280, 20)
        Me.cmbShijiPL.TabIndex = 0
        Me.cmbShijiPL.ValueMember2 = Nothing
        Me.cmbShijiPL.ValueMember3 = Nothing
        Me.cmbShijiPL.ValueMember4 = Nothing
        Me.cmbShijiPL.ValueMember5 = Nothing
        '
        'dgvPowerLine1
        '
        Me.dgvPowerLine1.AllowUserToAddRows = False
        Me.dgvPowerLine1.AllowUserToDeleteRows = False
        Me.dgvPowerLine1.AllowUserToResizeColumns = False
        Me.dgvPowerLine1.AllowUserToResizeRows = False
        Me.dgvPowerLine1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvPowerLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPowerLine1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvPowerLine1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvPowerLine1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmPLSyubetsu, Me.clmPLSize, Me.clmPLDanseiKeisuu})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPowerLine1.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvPowerLine1.Enabled = False
        Me.dgvPowerLine1.EnableHeadersVisualStyles = False
        Me.dgvPowerLine1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvPowerLine1.Location = New System.Drawing.Point(8, 48)
        Me.dgvPowerLine1.Name = "dgvPowerLine1"
        Me.dgvPowerLine1.RowHeadersVisible = False
        Me.dgvPowerLine1.RowTemplate.Height = 21
        Me.dgvPowerLine1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvPowerLine1.Size = New System.Drawing.Size(376, 45)
        Me.dgvPowerLine1.TabIndex = 3
        '
        'clmPLSyubetsu
        '
        Me.clmPLSyubetsu.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clmPLSyubetsu.DefaultCellStyle = DataGridViewCellStyle13
        Me.clmPLSyubetsu.HeaderText = "種　　別"
        Me.clmPLSyubetsu.Name = "clmPLSyubetsu"
        Me.clmPLSyubetsu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmPLSize
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clmPLSize.DefaultCellStyle = DataGridViewCellStyle14
        Me.clmPLSize.HeaderText = "サイズ"
        Me.clmPLSize.Name = "clmPLSize"
        Me.clmPLSize.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmPLSize.Width = 60
        '
        'clmPLDanseiKeisuu
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmPLDanseiKeisuu.DefaultCellStyle = DataGridViewCellStyle15
        Me.clmPLDanseiKeisuu.HeaderText = "弾性係数"
        Me.clmPLDanseiKeisuu.Name = "clmPLDanseiKeisuu"
        Me.clmPLDanseiKeisuu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmPLDanseiKeisuu.Width = 65
        '
        'gpbSG
        '
        Me.gpbSG.Controls.Add(Me.txtSGSaikaPlWrChokkei)
        Me.gpbSG.Controls.Add(Me.txtSGWind)
        Me.gpbSG.Controls.Add(Me.txtSGHeightRenketsuRopeRealLength)
        Me.gpbSG.Controls.Add(Me.txtSGWidthRenketsuRopeChokkei)
        Me.gpbSG.Controls.Add(Me.txtSGMinEnsenTension)
        Me.gpbSG.Controls.Add(Me.txtSGSaikaPlWrTaniWeight)
        Me.gpbSG.Controls.Add(Me.txtSGAvrTsurikinSpace)
        Me.gpbSG.Controls.Add(Me.txtSGHeightRenketsuRopeTaniWeight)
        Me.gpbSG.Controls.Add(Me.txtSGTsurikinDanmenseki)
        Me.gpbSG.Controls.Add(Me.txtSGWidthRenketsuRopeTaniWeight)
        Me.gpbSG.Controls.Add(Me.txtSGTsurikinWeight)
        Me.gpbSG.Controls.Add(Label9)
        Me.gpbSG.Controls.Add(Me.lblMinEnsenTensionTani)
        Me.gpbSG.Controls.Add(Label8)
        Me.gpbSG.Controls.Add(Label11)
        Me.gpbSG.Controls.Add(Label7)
        Me.gpbSG.Controls.Add(Label10)
        Me.gpbSG.Controls.Add(Label6)
        Me.gpbSG.Controls.Add(Label2)
        Me.gpbSG.Controls.Add(Label1)
        Me.gpbSG.Location = New System.Drawing.Point(8, 344)
        Me.gpbSG.Name = "gpbSG"
        Me.gpbSG.Size = New System.Drawing.Size(440, 176)
        Me.gpbSG.TabIndex = 2
        Me.gpbSG.TabStop = False
        Me.gpbSG.Text = "設計荷重( 作 業 時 )条件"
        '
        'txtSGSaikaPlWrChokkei
        '
        Me.txtSGSaikaPlWrChokkei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGSaikaPlWrChokkei.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGSaikaPlWrChokkei.Location = New System.Drawing.Point(333, 144)
        Me.txtSGSaikaPlWrChokkei.MaxLength = 5
        Me.txtSGSaikaPlWrChokkei.Memo = Nothing
        Me.txtSGSaikaPlWrChokkei.Name = "txtSGSaikaPlWrChokkei"
        Me.txtSGSaikaPlWrChokkei.Name2 = "想定荷重(作業時) 載荷電力線(ロープ)直径"
        Me.txtSGSaikaPlWrChokkei.Size = New System.Drawing.Size(48, 19)
        Me.txtSGSaikaPlWrChokkei.TabIndex = 10
        Me.txtSGSaikaPlWrChokkei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGWind
        '
        Me.txtSGWind.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGWind.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Half
        Me.txtSGWind.Location = New System.Drawing.Point(123, 69)
        Me.txtSGWind.MaxLength = 2
        Me.txtSGWind.Memo = Nothing
        Me.txtSGWind.Name = "txtSGWind"
        Me.txtSGWind.Name2 = "作業時風速"
        Me.txtSGWind.Size = New System.Drawing.Size(48, 19)
        Me.txtSGWind.TabIndex = 4
        Me.txtSGWind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGHeightRenketsuRopeRealLength
        '
        Me.txtSGHeightRenketsuRopeRealLength.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGHeightRenketsuRopeRealLength.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGHeightRenketsuRopeRealLength.Location = New System.Drawing.Point(333, 120)
        Me.txtSGHeightRenketsuRopeRealLength.MaxLength = 5
        Me.txtSGHeightRenketsuRopeRealLength.Memo = Nothing
        Me.txtSGHeightRenketsuRopeRealLength.Name = "txtSGHeightRenketsuRopeRealLength"
        Me.txtSGHeightRenketsuRopeRealLength.Name2 = "想定荷重(作業時) 縦連結ロープ実長"
        Me.txtSGHeightRenketsuRopeRealLength.Size = New System.Drawing.Size(48, 19)
        Me.txtSGHeightRenketsuRopeRealLength.TabIndex = 8
        Me.txtSGHeightRenketsuRopeRealLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGWidthRenketsuRopeChokkei
        '
        Me.txtSGWidthRenketsuRopeChokkei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGWidthRenketsuRopeChokkei.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGWidthRenketsuRopeChokkei.Location = New System.Drawing.Point(333, 96)
        Me.txtSGWidthRenketsuRopeChokkei.MaxLength = 5
        Me.txtSGWidthRenketsuRopeChokkei.Memo = Nothing
        Me.txtSGWidthRenketsuRopeChokkei.Name = "txtSGWidthRenketsuRopeChokkei"
        Me.txtSGWidthRenketsuRopeChokkei.Name2 = "想定荷重(作業時) 横連結ロープ直径"
        Me.txtSGWidthRenketsuRopeChokkei.Size = New System.Drawing.Size(48, 19)
        Me.txtSGWidthRenketsuRopeChokkei.TabIndex = 6
        Me.txtSGWidthRenketsuRopeChokkei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGMinEnsenTension
        '
        Me.txtSGMinEnsenTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGMinEnsenTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGMinEnsenTension.Location = New System.Drawing.Point(333, 45)
        Me.txtSGMinEnsenTension.MaxLength = 4
        Me.txtSGMinEnsenTension.Memo = Nothing
        Me.txtSGMinEnsenTension.Name = "txtSGMinEnsenTension"
        Me.txtSGMinEnsenTension.Name2 = "最小延線張力"
        Me.txtSGMinEnsenTension.Size = New System.Drawing.Size(48, 19)
        Me.txtSGMinEnsenTension.TabIndex = 3
        Me.txtSGMinEnsenTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGSaikaPlWrTaniWeight
        '
        Me.txtSGSaikaPlWrTaniWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGSaikaPlWrTaniWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGSaikaPlWrTaniWeight.Location = New System.Drawing.Point(196, 144)
        Me.txtSGSaikaPlWrTaniWeight.MaxLength = 5
        Me.txtSGSaikaPlWrTaniWeight.Memo = Nothing
        Me.txtSGSaikaPlWrTaniWeight.Name = "txtSGSaikaPlWrTaniWeight"
        Me.txtSGSaikaPlWrTaniWeight.Name2 = "想定荷重(作業時) 載荷電力線(ロープ)単位重量"
        Me.txtSGSaikaPlWrTaniWeight.Size = New System.Drawing.Size(48, 19)
        Me.txtSGSaikaPlWrTaniWeight.TabIndex = 9
        Me.txtSGSaikaPlWrTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGAvrTsurikinSpace
        '
        Me.txtSGAvrTsurikinSpace.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGAvrTsurikinSpace.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGAvrTsurikinSpace.Location = New System.Drawing.Point(123, 45)
        Me.txtSGAvrTsurikinSpace.MaxLength = 5
        Me.txtSGAvrTsurikinSpace.Memo = Nothing
        Me.txtSGAvrTsurikinSpace.Name = "txtSGAvrTsurikinSpace"
        Me.txtSGAvrTsurikinSpace.Name2 = "平均吊金間隔"
        Me.txtSGAvrTsurikinSpace.Size = New System.Drawing.Size(48, 19)
        Me.txtSGAvrTsurikinSpace.TabIndex = 2
        Me.txtSGAvrTsurikinSpace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGHeightRenketsuRopeTaniWeight
        '
        Me.txtSGHeightRenketsuRopeTaniWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGHeightRenketsuRopeTaniWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGHeightRenketsuRopeTaniWeight.Location = New System.Drawing.Point(196, 120)
        Me.txtSGHeightRenketsuRopeTaniWeight.MaxLength = 5
        Me.txtSGHeightRenketsuRopeTaniWeight.Memo = Nothing
        Me.txtSGHeightRenketsuRopeTaniWeight.Name = "txtSGHeightRenketsuRopeTaniWeight"
        Me.txtSGHeightRenketsuRopeTaniWeight.Name2 = "想定荷重(作業時) 縦連結ロープ単位重量"
        Me.txtSGHeightRenketsuRopeTaniWeight.Size = New System.Drawing.Size(48, 19)
        Me.txtSGHeightRenketsuRopeTaniWeight.TabIndex = 7
        Me.txtSGHeightRenketsuRopeTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGTsurikinDanmenseki
        '
        Me.txtSGTsurikinDanmenseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGTsurikinDanmenseki.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGTsurikinDanmenseki.Location = New System.Drawing.Point(333, 21)
        Me.txtSGTsurikinDanmenseki.MaxLength = 4
        Me.txtSGTsurikinDanmenseki.Memo = Nothing
        Me.txtSGTsurikinDanmenseki.Name = "txtSGTsurikinDanmenseki"
        Me.txtSGTsurikinDanmenseki.Name2 = "吊金断面積"
        Me.txtSGTsurikinDanmenseki.Size = New System.Drawing.Size(48, 19)
        Me.txtSGTsurikinDanmenseki.TabIndex = 1
        Me.txtSGTsurikinDanmenseki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGWidthRenketsuRopeTaniWeight
        '
        Me.txtSGWidthRenketsuRopeTaniWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGWidthRenketsuRopeTaniWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGWidthRenketsuRopeTaniWeight.Location = New System.Drawing.Point(196, 96)
        Me.txtSGWidthRenketsuRopeTaniWeight.MaxLength = 5
        Me.txtSGWidthRenketsuRopeTaniWeight.Memo = Nothing
        Me.txtSGWidthRenketsuRopeTaniWeight.Name = "txtSGWidthRenketsuRopeTaniWeight"
        Me.txtSGWidthRenketsuRopeTaniWeight.Name2 = "想定荷重(作業時) 横連結ロープ単位重量"
        Me.txtSGWidthRenketsuRopeTaniWeight.Size = New System.Drawing.Size(48, 19)
        Me.txtSGWidthRenketsuRopeTaniWeight.TabIndex = 5
        Me.txtSGWidthRenketsuRopeTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSGTsurikinWeight
        '
        Me.txtSGTsurikinWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSGTsurikinWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtSGTsurikinWeight.Location = New System.Drawing.Point(123, 21)
        Me.txtSGTsurikinWeight.MaxLength = 4
        Me.txtSGTsurikinWeight.Memo = Nothing
        Me.txtSGTsurikinWeight.Name = "txtSGTsurikinWeight"
        Me.txtSGTsurikinWeight.Name2 = "吊金重量"
        Me.txtSGTsurikinWeight.Size = New System.Drawing.Size(48, 19)
        Me.txtSGTsurikinWeight.TabIndex = 0
        Me.txtSGTsurikinWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinEnsenTensionTani
        '
        Me.lblMinEnsenTensionTani.AutoSize = True
        Me.lblMinEnsenTensionTani.Location = New System.Drawing.Point(383, 48)
        Me.lblMinEnsenTensionTani.Name = "lblMinEnsenTensionTani"
        Me.lblMinEnsenTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblMinEnsenTensionTani.TabIndex = 3
        Me.lblMinEnsenTensionTani.Text = "[kgf]"
        '
        'gpbMSK
        '
        Me.gpbMSK.Controls.Add(Me.btnTestInputPL1)
        Me.gpbMSK.Controls.Add(Me.btnTestInputWR1)
        Me.gpbMSK.Controls.Add(Me.txtMSKSaikaPlWrChokkei)
        Me.gpbMSK.Controls.Add(Me.txtMSKMaxSouteiTension)
        Me.gpbMSK.Controls.Add(Me.txtMSKHeightRenketsuRopeRealLength)
        Me.gpbMSK.Controls.Add(Label13)
        Me.gpbMSK.Controls.Add(Me.txtMSKWidthRenketsuRopeChokkei)
        Me.gpbMSK.Controls.Add(Me.lblMaxSouteiKajyuuTani)
        Me.gpbMSK.Controls.Add(Me.txtMSKSaikaPlWrTaniWeight)
        Me.gpbMSK.Controls.Add(Label20)
        Me.gpbMSK.Controls.Add(Me.txtMSKHeightRenketsuRopeTaniWeight)
        Me.gpbMSK.Controls.Add(Me.txtMSKWidthRenketsuRopeTaniWeight)
        Me.gpbMSK.Controls.Add(Me.txtMSKAvrTsurikinSpace)
        Me.gpbMSK.Controls.Add(Label18)
        Me.gpbMSK.Controls.Add(Me.txtMSKTsurikinDanmenseki)
        Me.gpbMSK.Controls.Add(Label19)
        Me.gpbMSK.Controls.Add(Me.txtMSKTsurikinWeight)
        Me.gpbMSK.Controls.Add(Me.txtMSKWind)
        Me.gpbMSK.Controls.Add(Label14)
        Me.gpbMSK.Controls.Add(Label15)
        Me.gpbMSK.Controls.Add(Label16)
        Me.gpbMSK.Controls.Add(Label17)
        Me.gpbMSK.Location = New System.Drawing.Point(456, 232)
        Me.gpbMSK.Name = "gpbMSK"
        Me.gpbMSK.Size = New System.Drawing.Size(440, 224)
        Me.gpbMSK.TabIndex = 3
        Me.gpbMSK.TabStop = False
        Me.gpbMSK.Text = "設計荷重( 最大想定荷重時 )条件"
        '
        'btnTestInputPL1
        '
        Me.btnTestInputPL1.Location = New System.Drawing.Point(320, 40)
        Me.btnTestInputPL1.Name = "btnTestInputPL1"
        Me.btnTestInputPL1.Size = New System.Drawing.Size(115, 23)
        Me.btnTestInputPL1.TabIndex = 11
        Me.btnTestInputPL1.Text = "電力線テスト入力"
        Me.btnTestInputPL1.UseVisualStyleBackColor = True
        Me.btnTestInputPL1.Visible = False
        '
        'btnTestInputWR1
        '
        Me.btnTestInputWR1.Location = New System.Drawing.Point(320, 16)
        Me.btnTestInputWR1.Name = "btnTestInputWR1"
        Me.btnTestInputWR1.Size = New System.Drawing.Size(115, 23)
        Me.btnTestInputWR1.TabIndex = 11
        Me.btnTestInputWR1.Text = "ロープテスト入力"
        Me.btnTestInputWR1.UseVisualStyleBackColor = True
        Me.btnTestInputWR1.Visible = False
        '
        'txtMSKSaikaPlWrChokkei
        '
        Me.txtMSKSaikaPlWrChokkei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKSaikaPlWrChokkei.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKSaikaPlWrChokkei.Location = New System.Drawing.Point(335, 192)
        Me.txtMSKSaikaPlWrChokkei.MaxLength = 5
        Me.txtMSKSaikaPlWrChokkei.Memo = Nothing
        Me.txtMSKSaikaPlWrChokkei.Name = "txtMSKSaikaPlWrChokkei"
        Me.txtMSKSaikaPlWrChokkei.Name2 = "設計荷重(最大想定荷重時) 載荷電力線(ロープ)直径"
        Me.txtMSKSaikaPlWrChokkei.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKSaikaPlWrChokkei.TabIndex = 10
        Me.txtMSKSaikaPlWrChokkei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKMaxSouteiTension
        '
        Me.txtMSKMaxSouteiTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKMaxSouteiTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKMaxSouteiTension.Location = New System.Drawing.Point(196, 24)
        Me.txtMSKMaxSouteiTension.MaxLength = 5
        Me.txtMSKMaxSouteiTension.Memo = Nothing
        Me.txtMSKMaxSouteiTension.Name = "txtMSKMaxSouteiTension"
        Me.txtMSKMaxSouteiTension.Name2 = "最大想定荷重(Tmax)"
        Me.txtMSKMaxSouteiTension.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKMaxSouteiTension.TabIndex = 0
        Me.txtMSKMaxSouteiTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKHeightRenketsuRopeRealLength
        '
        Me.txtMSKHeightRenketsuRopeRealLength.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKHeightRenketsuRopeRealLength.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKHeightRenketsuRopeRealLength.Location = New System.Drawing.Point(335, 168)
        Me.txtMSKHeightRenketsuRopeRealLength.MaxLength = 5
        Me.txtMSKHeightRenketsuRopeRealLength.Memo = Nothing
        Me.txtMSKHeightRenketsuRopeRealLength.Name = "txtMSKHeightRenketsuRopeRealLength"
        Me.txtMSKHeightRenketsuRopeRealLength.Name2 = "設計荷重(最大想定荷重時) 縦連結ロープ実長"
        Me.txtMSKHeightRenketsuRopeRealLength.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKHeightRenketsuRopeRealLength.TabIndex = 8
        Me.txtMSKHeightRenketsuRopeRealLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKWidthRenketsuRopeChokkei
        '
        Me.txtMSKWidthRenketsuRopeChokkei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKWidthRenketsuRopeChokkei.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKWidthRenketsuRopeChokkei.Location = New System.Drawing.Point(335, 144)
        Me.txtMSKWidthRenketsuRopeChokkei.MaxLength = 5
        Me.txtMSKWidthRenketsuRopeChokkei.Memo = Nothing
        Me.txtMSKWidthRenketsuRopeChokkei.Name = "txtMSKWidthRenketsuRopeChokkei"
        Me.txtMSKWidthRenketsuRopeChokkei.Name2 = "設計荷重(最大想定荷重時) 横連結ロープ直径"
        Me.txtMSKWidthRenketsuRopeChokkei.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKWidthRenketsuRopeChokkei.TabIndex = 6
        Me.txtMSKWidthRenketsuRopeChokkei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMaxSouteiKajyuuTani
        '
        Me.lblMaxSouteiKajyuuTani.AutoSize = True
        Me.lblMaxSouteiKajyuuTani.Location = New System.Drawing.Point(246, 27)
        Me.lblMaxSouteiKajyuuTani.Name = "lblMaxSouteiKajyuuTani"
        Me.lblMaxSouteiKajyuuTani.Size = New System.Drawing.Size(35, 12)
        Me.lblMaxSouteiKajyuuTani.TabIndex = 3
        Me.lblMaxSouteiKajyuuTani.Text = "[kgf]"
        '
        'txtMSKSaikaPlWrTaniWeight
        '
        Me.txtMSKSaikaPlWrTaniWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKSaikaPlWrTaniWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKSaikaPlWrTaniWeight.Location = New System.Drawing.Point(196, 192)
        Me.txtMSKSaikaPlWrTaniWeight.MaxLength = 5
        Me.txtMSKSaikaPlWrTaniWeight.Memo = Nothing
        Me.txtMSKSaikaPlWrTaniWeight.Name = "txtMSKSaikaPlWrTaniWeight"
        Me.txtMSKSaikaPlWrTaniWeight.Name2 = "設計荷重(最大想定荷重時) 載荷電力線(ロープ)単位重量"
        Me.txtMSKSaikaPlWrTaniWeight.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKSaikaPlWrTaniWeight.TabIndex = 9
        Me.txtMSKSaikaPlWrTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKHeightRenketsuRopeTaniWeight
        '
        Me.txtMSKHeightRenketsuRopeTaniWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKHeightRenketsuRopeTaniWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKHeightRenketsuRopeTaniWeight.Location = New System.Drawing.Point(196, 168)
        Me.txtMSKHeightRenketsuRopeTaniWeight.MaxLength = 5
        Me.txtMSKHeightRenketsuRopeTaniWeight.Memo = Nothing
        Me.txtMSKHeightRenketsuRopeTaniWeight.Name = "txtMSKHeightRenketsuRopeTaniWeight"
        Me.txtMSKHeightRenketsuRopeTaniWeight.Name2 = "設計荷重(最大想定荷重時) 縦連結ロープ単位重量"
        Me.txtMSKHeightRenketsuRopeTaniWeight.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKHeightRenketsuRopeTaniWeight.TabIndex = 7
        Me.txtMSKHeightRenketsuRopeTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKWidthRenketsuRopeTaniWeight
        '
        Me.txtMSKWidthRenketsuRopeTaniWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKWidthRenketsuRopeTaniWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKWidthRenketsuRopeTaniWeight.Location = New System.Drawing.Point(196, 144)
        Me.txtMSKWidthRenketsuRopeTaniWeight.MaxLength = 5
        Me.txtMSKWidthRenketsuRopeTaniWeight.Memo = Nothing
        Me.txtMSKWidthRenketsuRopeTaniWeight.Name = "txtMSKWidthRenketsuRopeTaniWeight"
        Me.txtMSKWidthRenketsuRopeTaniWeight.Name2 = "設計荷重(最大想定荷重時) 横連結ロープ単位重量"
        Me.txtMSKWidthRenketsuRopeTaniWeight.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKWidthRenketsuRopeTaniWeight.TabIndex = 5
        Me.txtMSKWidthRenketsuRopeTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKAvrTsurikinSpace
        '
        Me.txtMSKAvrTsurikinSpace.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKAvrTsurikinSpace.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKAvrTsurikinSpace.Location = New System.Drawing.Point(196, 120)
        Me.txtMSKAvrTsurikinSpace.MaxLength = 5
        Me.txtMSKAvrTsurikinSpace.Memo = Nothing
        Me.txtMSKAvrTsurikinSpace.Name = "txtMSKAvrTsurikinSpace"
        Me.txtMSKAvrTsurikinSpace.Name2 = "設計荷重(最大想定荷重時) 間隔"
        Me.txtMSKAvrTsurikinSpace.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKAvrTsurikinSpace.TabIndex = 4
        Me.txtMSKAvrTsurikinSpace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKTsurikinDanmenseki
        '
        Me.txtMSKTsurikinDanmenseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKTsurikinDanmenseki.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKTsurikinDanmenseki.Location = New System.Drawing.Point(196, 96)
        Me.txtMSKTsurikinDanmenseki.MaxLength = 4
        Me.txtMSKTsurikinDanmenseki.Memo = Nothing
        Me.txtMSKTsurikinDanmenseki.Name = "txtMSKTsurikinDanmenseki"
        Me.txtMSKTsurikinDanmenseki.Name2 = "設計荷重(最大想定荷重時) 断面積"
        Me.txtMSKTsurikinDanmenseki.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKTsurikinDanmenseki.TabIndex = 3
        Me.txtMSKTsurikinDanmenseki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKTsurikinWeight
        '
        Me.txtMSKTsurikinWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKTsurikinWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Int
        Me.txtMSKTsurikinWeight.Location = New System.Drawing.Point(196, 72)
        Me.txtMSKTsurikinWeight.MaxLength = 4
        Me.txtMSKTsurikinWeight.Memo = Nothing
        Me.txtMSKTsurikinWeight.Name = "txtMSKTsurikinWeight"
        Me.txtMSKTsurikinWeight.Name2 = "設計荷重(最大想定荷重時) 吊金重量"
        Me.txtMSKTsurikinWeight.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKTsurikinWeight.TabIndex = 2
        Me.txtMSKTsurikinWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMSKWind
        '
        Me.txtMSKWind.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMSKWind.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Half
        Me.txtMSKWind.Location = New System.Drawing.Point(196, 48)
        Me.txtMSKWind.MaxLength = 2
        Me.txtMSKWind.Memo = Nothing
        Me.txtMSKWind.Name = "txtMSKWind"
        Me.txtMSKWind.Name2 = "設計荷重(最大想定荷重時) 風速"
        Me.txtMSKWind.Size = New System.Drawing.Size(48, 19)
        Me.txtMSKWind.TabIndex = 1
        Me.txtMSKWind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpb01
        '
        Me.gpb01.Controls.Add(Me.btnCalc)
        Me.gpb01.Controls.Add(Me.btnGoBackMainMenu)
        Me.gpb01.Location = New System.Drawing.Point(648, 468)
        Me.gpb01.Name = "gpb01"
        Me.gpb01.Size = New System.Drawing.Size(248, 52)
        Me.gpb01.TabIndex = 4
        Me.gpb01.TabStop = False
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(128, 21)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(115, 23)
        Me.btnCalc.TabIndex = 0
        Me.btnCalc.Text = "初 期 計 算"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnGoBackMainMenu
        '
        Me.btnGoBackMainMenu.Location = New System.Drawing.Point(8, 21)
        Me.btnGoBackMainMenu.Name = "btnGoBackMainMenu"
        Me.btnGoBackMainMenu.Size = New System.Drawing.Size(115, 23)
        Me.btnGoBackMainMenu.TabIndex = 1
        Me.btnGoBackMainMenu.Text = "メインメニューへ"
        Me.btnGoBackMainMenu.UseVisualStyleBackColor = True
        '
        'gpbFile
        '
        Me.gpbFile.Controls.Add(Me.btnFileSave)
        Me.gpbFile.Controls.Add(Me.btnFileOpen)
        Me.gpbFile.Location = New System.Drawing.Point(456, 468)
        Me.gpbFile.Name = "gpbFile"
        Me.gpbFile.Size = New System.Drawing.Size(176, 52)
        Me.gpbFile.TabIndex = 5
        Me.gpbFile.TabStop = False
        Me.gpbFile.Text = "ファイル"
        '
        'btnFileSave
        '
        Me.btnFileSave.Location = New System.Drawing.Point(8, 21)
        Me.btnFileSave.Name = "btnFileSave"
        Me.btnFileSave.Size = New System.Drawing.Size(75, 23)
        Me.btnFileSave.TabIndex = 1
        Me.btnFileSave.Text = "保　存"
        Me.btnFileSave.UseVisualStyleBackColor = True
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Location = New System.Drawing.Point(96, 21)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.Size = New System.Drawing.Size(75, 23)
        Me.btnFileOpen.TabIndex = 0
        Me.btnFileOpen.Text = "開　く"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'FrmTMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(906, 529)
        Me.Controls.Add(Me.gpbFile)
        Me.Controls.Add(Me.gpb01)
        Me.Controls.Add(Me.gpbMSK)
        Me.Controls.Add(Me.gpbSG)
        Me.Controls.Add(Me.gpbShijiLineSelect)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbTani)
        Me.Controls.Add(Me.msp)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmTMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "吊金車による延線施工設計計算・単独径間"
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        Me.gpbTani.ResumeLayout(False)
        Me.gpbTani.PerformLayout()
        Me.gpbShijiLineSelect.ResumeLayout(False)
        Me.gpbShijiLineSelect.PerformLayout()
        Me.tclShijiSen.ResumeLayout(False)
        Me.tabShijiRope.ResumeLayout(False)
        Me.tabShijiRope.PerformLayout()
        CType(Me.dgvWireRope2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWireRope1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabShijiPL.ResumeLayout(False)
        Me.tabShijiPL.PerformLayout()
        CType(Me.dgvPowerLine2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPowerLine1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSG.ResumeLayout(False)
        Me.gpbSG.PerformLayout()
        Me.gpbMSK.ResumeLayout(False)
        Me.gpbMSK.PerformLayout()
        Me.gpb01.ResumeLayout(False)
        Me.gpbFile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
