Partial Class FrmRMain
    Inherits System.Windows.Forms.Form

    'メモ:以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRMain))
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label
        Dim Label65 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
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
        Me.gpbTani = New System.Windows.Forms.GroupBox
        Me.rdoCgs = New System.Windows.Forms.RadioButton
        Me.rdoSi = New System.Windows.Forms.RadioButton
        Me.gpbS01 = New System.Windows.Forms.GroupBox
        Me.cmbS01EnsenArm = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbS01ShijitenKouteisa = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.btnJyoukenZu01 = New System.Windows.Forms.Button
        Me.dgvS01 = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.gpbLineName = New System.Windows.Forms.GroupBox
        Me.txtLineName = New Gslsn08.Win.Forms.TextBox_Cust
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtHelp = New System.Windows.Forms.RichTextBox
        Me.tclJyoutaiSettei = New System.Windows.Forms.TabControl
        Me.tabTenkai = New System.Windows.Forms.TabPage
        Me.gpbTTS03 = New System.Windows.Forms.GroupBox
        Me.cmbTTS03_TenkaiHoukou = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTTS03_SGWind = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTTS03_MaxShijiTenTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTTS03_ShijikiWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTTS03_TsuriSpace = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTTS03_TsuriDanmenseki = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTTS03_TsuriWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblTTS03_MaxShijiTenTensionTani = New System.Windows.Forms.Label
        Me.txtTTS03_SentanWeightOther = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTTS03_SentanWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.gpbTTS02 = New System.Windows.Forms.GroupBox
        Me.cmbTTS02_HuzokuRDN = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbTTS02_Huzoku = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbTTS02_Shiji = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTTS02_RenketsuRopeIniTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbTTS02_ShijiRD = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTTS02_ShijiDanseiKeisuu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblTTS02_RenketsuRopeIniTensionTani = New System.Windows.Forms.Label
        Me.txtTTS02_HuzokuTensionZoukaritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTTS02_ShijiTensionZoukaritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbTTS02_RenketsuRope = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTTS02_HuzokuIniTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblTTS02_ShijiDanseiKeisuuTani = New System.Windows.Forms.Label
        Me.lblTTS02_HuzokuIniTensionTani = New System.Windows.Forms.Label
        Me.tabEnsen = New System.Windows.Forms.TabPage
        Me.gpbENS03 = New System.Windows.Forms.GroupBox
        Me.cmbENS03_EnsenHoukou = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtENS03_SGWind = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtENS03_MaxShijiTenTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtENS03_ShijikiWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtENS03_TsuriSpace = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtENS03_TsuriDanmenseki = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtENS03_TsuriWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblENS03_MaxShijiTenTensionTani = New System.Windows.Forms.Label
        Me.txtENS03_SentanWeightOther = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtENS03_SentanWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.gpbENS02 = New System.Windows.Forms.GroupBox
        Me.cmbENS02_HikiRD = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbENS02_Hiki = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbENS02_TsukeRD = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbENS02_Tsuke = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbENS02_Shiji = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbENS02_ShijiRD = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtENS02_ShijiDanseiKeisuu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtENS02_TsukeTensionZoukaritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtENS02_ShijiTensionZoukaritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbENS02_RenketsuRopeRN = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbENS02_RenketsuRope = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtENS02_TsukeIniTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblENS02_ShijiDanseiKeisuuTani = New System.Windows.Forms.Label
        Me.lblENS02_TsukeIniTensionTani = New System.Windows.Forms.Label
        Me.tabKaisyuu = New System.Windows.Forms.TabPage
        Me.gpbTKS03 = New System.Windows.Forms.GroupBox
        Me.cmbTKS03_KaisyuuHoukou = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTKS03_SGWind = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTKS03_MaxShijiTenTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTKS03_ShijikiWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTKS03_TsuriSpace = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTKS03_TsuriDanmenseki = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTKS03_TsuriWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblTKS03_MaxShijiTenTensionTani = New System.Windows.Forms.Label
        Me.txtTKS03_SyuutanWeightOther = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTKS03_SyuutanWeight = New Gslsn08.Win.Forms.TextBox_Cust
        Me.gpbTKS02 = New System.Windows.Forms.GroupBox
        Me.lblTKS02_RenketsuRopeIniTensionTani = New System.Windows.Forms.Label
        Me.cmbTKS02_HuzokuRDN = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.cmbTKS02_Huzoku = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbTKS02_Shiji = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTKS02_RenketsuRopeIniTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbTKS02_ShijiRD = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTKS02_ShijiDanseiKeisuu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTKS02_HuzokuTensionZoukaritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.txtTKS02_ShijiTensionZoukaritsu = New Gslsn08.Win.Forms.TextBox_Cust
        Me.cmbTKS02_RenketsuRope = New Gslsn08.Win.Forms.ComboBox_Cust
        Me.txtTKS02_HuzokuIniTension = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblTKS02_ShijiDanseiKeisuuTani = New System.Windows.Forms.Label
        Me.lblTKS02_HuzokuIniTensionTani = New System.Windows.Forms.Label
        Me.gpbJyoutaiSettei = New System.Windows.Forms.GroupBox
        Me.btnSankouzu01 = New System.Windows.Forms.Button
        Me.gpbFile = New System.Windows.Forms.GroupBox
        Me.btnFileSave = New System.Windows.Forms.Button
        Me.btnFileOpen = New System.Windows.Forms.Button
        Me.gpb01 = New System.Windows.Forms.GroupBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnGoBackMainMenu = New System.Windows.Forms.Button
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Label34 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label37 = New System.Windows.Forms.Label
        Label38 = New System.Windows.Forms.Label
        Label39 = New System.Windows.Forms.Label
        Label60 = New System.Windows.Forms.Label
        Label61 = New System.Windows.Forms.Label
        Label62 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label59 = New System.Windows.Forms.Label
        Label58 = New System.Windows.Forms.Label
        Label57 = New System.Windows.Forms.Label
        Label56 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label40 = New System.Windows.Forms.Label
        Label41 = New System.Windows.Forms.Label
        Label42 = New System.Windows.Forms.Label
        Label43 = New System.Windows.Forms.Label
        Label45 = New System.Windows.Forms.Label
        Label46 = New System.Windows.Forms.Label
        Label47 = New System.Windows.Forms.Label
        Label48 = New System.Windows.Forms.Label
        Label49 = New System.Windows.Forms.Label
        Label50 = New System.Windows.Forms.Label
        Label51 = New System.Windows.Forms.Label
        Label52 = New System.Windows.Forms.Label
        Label53 = New System.Windows.Forms.Label
        Label54 = New System.Windows.Forms.Label
        Label55 = New System.Windows.Forms.Label
        Label63 = New System.Windows.Forms.Label
        Label64 = New System.Windows.Forms.Label
        Label65 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Me.msp.SuspendLayout()
        Me.gpbTani.SuspendLayout()
        Me.gpbS01.SuspendLayout()
        CType(Me.dgvS01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbLineName.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.tclJyoutaiSettei.SuspendLayout()
        Me.tabTenkai.SuspendLayout()
        Me.gpbTTS03.SuspendLayout()
        Me.gpbTTS02.SuspendLayout()
        Me.tabEnsen.SuspendLayout()
        Me.gpbENS03.SuspendLayout()
        Me.gpbENS02.SuspendLayout()
        Me.tabKaisyuu.SuspendLayout()
        Me.gpbTKS03.SuspendLayout()
        Me.gpbTKS02.SuspendLayout()
        Me.gpbJyoutaiSettei.SuspendLayout()
        Me.gpbFile.SuspendLayout()
        Me.gpb01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(16, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(59, 12)
        Label1.TabIndex = 2
        Label1.Text = "線路名 ："
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(225, 102)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(179, 12)
        Label2.TabIndex = 4
        Label2.Text = "支持器(金車)重量：　　　 [kg]"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(225, 75)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(179, 12)
        Label3.TabIndex = 2
        Label3.Text = "吊金車断面積・・・　　　 [m²]"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(225, 129)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(197, 12)
        Label4.TabIndex = 2
        Label4.Text = "作業時検討風速・・　　　 [m/sec]"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(8, 158)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(101, 12)
        Label5.TabIndex = 2
        Label5.Text = "展開方向・・・・"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(8, 129)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(101, 12)
        Label7.TabIndex = 2
        Label7.Text = "最大支持点張力："
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(8, 102)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(161, 12)
        Label30.TabIndex = 2
        Label30.Text = "吊金車間隔・・・　　　 [m]"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(8, 75)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(167, 12)
        Label31.TabIndex = 2
        Label31.Text = "吊金車重量・・・　　　 [kg]"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(8, 48)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(257, 12)
        Label32.TabIndex = 1
        Label32.Text = "　　　　　(　そ　 の　 他　)：　　　　[kg]"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(8, 19)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(257, 12)
        Label33.TabIndex = 0
        Label33.Text = "先端の重量(自走機、ヨーク等)：　　　　[kg]"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(304, 142)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(77, 12)
        Label34.TabIndex = 11
        Label34.Text = "張力増加率："
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(80, 142)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(65, 12)
        Label35.TabIndex = 18
        Label35.Text = "初期張力："
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(8, 120)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(77, 12)
        Label36.TabIndex = 11
        Label36.Text = "連結ロープ："
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(8, 72)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(77, 12)
        Label37.TabIndex = 10
        Label37.Text = "付　属　線："
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(8, 24)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(77, 12)
        Label38.TabIndex = 15
        Label38.Text = "支　持　線："
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(80, 46)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(65, 12)
        Label39.TabIndex = 14
        Label39.Text = "弾性係数："
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(304, 46)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(77, 12)
        Label60.TabIndex = 13
        Label60.Text = "張力増加率："
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(304, 94)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(77, 12)
        Label61.TabIndex = 12
        Label61.Text = "張力増加率："
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(80, 94)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(65, 12)
        Label62.TabIndex = 17
        Label62.Text = "初期張力："
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(225, 102)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(179, 12)
        Label25.TabIndex = 4
        Label25.Text = "支持器(金車)重量：　　　 [kg]"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(225, 75)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(179, 12)
        Label23.TabIndex = 2
        Label23.Text = "吊金車断面積・・・　　　 [m²]"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(225, 129)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(197, 12)
        Label27.TabIndex = 2
        Label27.Text = "作業時検討風速・・　　　 [m/sec]"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(8, 158)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(101, 12)
        Label28.TabIndex = 2
        Label28.Text = "延線方向・・・・"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(8, 129)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(101, 12)
        Label26.TabIndex = 2
        Label26.Text = "最大支持点張力："
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(8, 102)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(161, 12)
        Label24.TabIndex = 2
        Label24.Text = "吊金車間隔・・・　　　 [m]"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(8, 75)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(167, 12)
        Label22.TabIndex = 2
        Label22.Text = "吊金車重量・・・　　　 [kg]"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(8, 48)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(341, 12)
        Label21.TabIndex = 1
        Label21.Text = "　　　　　(　　　そ　　　の　　　他　　　)：　　　　[kg]"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(8, 19)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(341, 12)
        Label20.TabIndex = 0
        Label20.Text = "先端の重量(カウンターウェイト、延線ヨーク)：　　　　[kg]"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(8, 144)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(77, 12)
        Label59.TabIndex = 2
        Label59.Text = "引　き　線："
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(8, 120)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(77, 12)
        Label58.TabIndex = 2
        Label58.Text = "連結ロープ："
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(8, 72)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(77, 12)
        Label57.TabIndex = 2
        Label57.Text = "付　け　線："
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(8, 24)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(77, 12)
        Label56.TabIndex = 2
        Label56.Text = "支　持　線："
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(80, 46)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(65, 12)
        Label19.TabIndex = 2
        Label19.Text = "弾性係数："
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(304, 46)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(77, 12)
        Label18.TabIndex = 2
        Label18.Text = "張力増加率："
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(304, 94)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(77, 12)
        Label16.TabIndex = 2
        Label16.Text = "張力増加率："
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(80, 94)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(65, 12)
        Label17.TabIndex = 2
        Label17.Text = "初期張力："
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(224, 102)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(179, 12)
        Label40.TabIndex = 4
        Label40.Text = "支持器(金車)重量：　　　 [kg]"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(224, 75)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(179, 12)
        Label41.TabIndex = 2
        Label41.Text = "吊金車断面積・・・　　　 [m²]"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(224, 129)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(197, 12)
        Label42.TabIndex = 2
        Label42.Text = "作業時検討風速・・　　　 [m/sec]"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(8, 158)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(101, 12)
        Label43.TabIndex = 2
        Label43.Text = "回収方向・・・・"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(8, 129)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(101, 12)
        Label45.TabIndex = 2
        Label45.Text = "最大支持点張力："
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(8, 102)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(161, 12)
        Label46.TabIndex = 2
        Label46.Text = "吊金車間隔・・・　　　 [m]"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(8, 75)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(167, 12)
        Label47.TabIndex = 2
        Label47.Text = "吊金車重量・・・　　　 [kg]"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(8, 48)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(293, 12)
        Label48.TabIndex = 1
        Label48.Text = "　　　　　(　 そ　　 の　　 他　 )：　　　　[kg]"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(8, 19)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(293, 12)
        Label49.TabIndex = 0
        Label49.Text = "終端の重量(端末ブレーキ、ヨーク等)：　　　　[kg]"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(304, 142)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(77, 12)
        Label50.TabIndex = 36
        Label50.Text = "張力増加率："
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(80, 142)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(65, 12)
        Label51.TabIndex = 38
        Label51.Text = "初期張力："
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(8, 120)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(77, 12)
        Label52.TabIndex = 31
        Label52.Text = "連結ロープ："
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(8, 72)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(77, 12)
        Label53.TabIndex = 30
        Label53.Text = "付　属　線："
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(8, 24)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(77, 12)
        Label54.TabIndex = 35
        Label54.Text = "支　持　線："
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(80, 46)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(65, 12)
        Label55.TabIndex = 34
        Label55.Text = "弾性係数："
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(304, 46)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(77, 12)
        Label63.TabIndex = 33
        Label63.Text = "張力増加率："
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(304, 94)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(77, 12)
        Label64.TabIndex = 32
        Label64.Text = "張力増加率："
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(80, 94)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(65, 12)
        Label65.TabIndex = 37
        Label65.Text = "初期張力："
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(16, 24)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(101, 12)
        Label6.TabIndex = 2
        Label6.Text = "延線使用アーム："
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(16, 48)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(101, 12)
        Label8.TabIndex = 2
        Label8.Text = "支持点高低差　："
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
        Me.msp.Size = New System.Drawing.Size(992, 20)
        Me.msp.TabIndex = 2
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
        'gpbTani
        '
        Me.gpbTani.Controls.Add(Me.rdoCgs)
        Me.gpbTani.Controls.Add(Me.rdoSi)
        Me.gpbTani.Location = New System.Drawing.Point(8, 80)
        Me.gpbTani.Name = "gpbTani"
        Me.gpbTani.Size = New System.Drawing.Size(496, 40)
        Me.gpbTani.TabIndex = 0
        Me.gpbTani.TabStop = False
        Me.gpbTani.Text = "入力単位の切替"
        '
        'rdoCgs
        '
        Me.rdoCgs.AutoSize = True
        Me.rdoCgs.ForeColor = System.Drawing.Color.Blue
        Me.rdoCgs.Location = New System.Drawing.Point(296, 16)
        Me.rdoCgs.Name = "rdoCgs"
        Me.rdoCgs.Size = New System.Drawing.Size(125, 16)
        Me.rdoCgs.TabIndex = 1
        Me.rdoCgs.Text = "CGS単位系 [ kgf ]"
        Me.rdoCgs.UseVisualStyleBackColor = True
        '
        'rdoSi
        '
        Me.rdoSi.AutoSize = True
        Me.rdoSi.Checked = True
        Me.rdoSi.ForeColor = System.Drawing.Color.Blue
        Me.rdoSi.Location = New System.Drawing.Point(80, 16)
        Me.rdoSi.Name = "rdoSi"
        Me.rdoSi.Size = New System.Drawing.Size(113, 16)
        Me.rdoSi.TabIndex = 0
        Me.rdoSi.TabStop = True
        Me.rdoSi.Text = "SI単位系 [ kN ]"
        Me.rdoSi.UseVisualStyleBackColor = True
        '
        'gpbS01
        '
        Me.gpbS01.Controls.Add(Me.cmbS01EnsenArm)
        Me.gpbS01.Controls.Add(Me.cmbS01ShijitenKouteisa)
        Me.gpbS01.Controls.Add(Label8)
        Me.gpbS01.Controls.Add(Label6)
        Me.gpbS01.Controls.Add(Me.btnJyoukenZu01)
        Me.gpbS01.Controls.Add(Me.dgvS01)
        Me.gpbS01.Location = New System.Drawing.Point(8, 128)
        Me.gpbS01.Name = "gpbS01"
        Me.gpbS01.Size = New System.Drawing.Size(496, 528)
        Me.gpbS01.TabIndex = 1
        Me.gpbS01.TabStop = False
        Me.gpbS01.Text = "設計条件1"
        '
        'cmbS01EnsenArm
        '
        Me.cmbS01EnsenArm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS01EnsenArm.FormattingEnabled = True
        Me.cmbS01EnsenArm.Items.AddRange(New Object() {"GW（地線）アーム", "C1（上線）アーム", "C2（中線）アーム", "C3（下線）アーム"})
        Me.cmbS01EnsenArm.Location = New System.Drawing.Point(120, 20)
        Me.cmbS01EnsenArm.Memo = Nothing
        Me.cmbS01EnsenArm.Name = "cmbS01EnsenArm"
        Me.cmbS01EnsenArm.Name2 = Nothing
        Me.cmbS01EnsenArm.Size = New System.Drawing.Size(280, 20)
        Me.cmbS01EnsenArm.TabIndex = 0
        Me.cmbS01EnsenArm.ValueMember2 = Nothing
        Me.cmbS01EnsenArm.ValueMember3 = Nothing
        Me.cmbS01EnsenArm.ValueMember4 = Nothing
        Me.cmbS01EnsenArm.ValueMember5 = Nothing
        '
        'cmbS01ShijitenKouteisa
        '
        Me.cmbS01ShijitenKouteisa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbS01ShijitenKouteisa.FormattingEnabled = True
        Me.cmbS01ShijitenKouteisa.Items.AddRange(New Object() {"GW,C1,C2(各支持点高低差)=C3(支持点高低差)", "各相単位でアーム間隔より補正"})
        Me.cmbS01ShijitenKouteisa.Location = New System.Drawing.Point(120, 44)
        Me.cmbS01ShijitenKouteisa.Memo = Nothing
        Me.cmbS01ShijitenKouteisa.Name = "cmbS01ShijitenKouteisa"
        Me.cmbS01ShijitenKouteisa.Name2 = Nothing
        Me.cmbS01ShijitenKouteisa.Size = New System.Drawing.Size(280, 20)
        Me.cmbS01ShijitenKouteisa.TabIndex = 1
        Me.cmbS01ShijitenKouteisa.ValueMember2 = Nothing
        Me.cmbS01ShijitenKouteisa.ValueMember3 = Nothing
        Me.cmbS01ShijitenKouteisa.ValueMember4 = Nothing
        Me.cmbS01ShijitenKouteisa.ValueMember5 = Nothing
        '
        'btnJyoukenZu01
        '
        Me.btnJyoukenZu01.Location = New System.Drawing.Point(424, 41)
        Me.btnJyoukenZu01.Name = "btnJyoukenZu01"
        Me.btnJyoukenZu01.Size = New System.Drawing.Size(51, 23)
        Me.btnJyoukenZu01.TabIndex = 2
        Me.btnJyoukenZu01.Text = "条件図"
        Me.btnJyoukenZu01.UseVisualStyleBackColor = True
        '
        'dgvS01
        '
        Me.dgvS01.AllowUserToAddRows = False
        Me.dgvS01.AllowUserToDeleteRows = False
        Me.dgvS01.AllowUserToResizeColumns = False
        Me.dgvS01.AllowUserToResizeRows = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvS01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvS01.ColumnHeadersHeight = 28
        Me.dgvS01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvS01.EnterFocus = Gslsn08.Win.Forms.DataGridView_Cust.EnterMode_Type.AlwaysEnterFunction
        Me.dgvS01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvS01.Location = New System.Drawing.Point(8, 72)
        Me.dgvS01.Name = "dgvS01"
        Me.dgvS01.RightLeftFocus = Gslsn08.Win.Forms.DataGridView_Cust.RightLeftMode_Type.UpDown_Function
        Me.dgvS01.RowHeadersVisible = False
        Me.dgvS01.RowTemplate.Height = 21
        Me.dgvS01.Size = New System.Drawing.Size(480, 450)
        Me.dgvS01.TabIndex = 3
        Me.dgvS01.TabStopNotReadOnly = True
        '
        'gpbLineName
        '
        Me.gpbLineName.Controls.Add(Me.txtLineName)
        Me.gpbLineName.Controls.Add(Label1)
        Me.gpbLineName.Location = New System.Drawing.Point(8, 32)
        Me.gpbLineName.Name = "gpbLineName"
        Me.gpbLineName.Size = New System.Drawing.Size(496, 40)
        Me.gpbLineName.TabIndex = 5
        Me.gpbLineName.TabStop = False
        Me.gpbLineName.Text = "線路名"
        '
        'txtLineName
        '
        Me.txtLineName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.txtLineName.Location = New System.Drawing.Point(72, 15)
        Me.txtLineName.Memo = Nothing
        Me.txtLineName.Name = "txtLineName"
        Me.txtLineName.Name2 = Nothing
        Me.txtLineName.ReadOnly = True
        Me.txtLineName.Size = New System.Drawing.Size(416, 19)
        Me.txtLineName.StringList = Nothing
        Me.txtLineName.TabIndex = 6
        Me.txtLineName.TabStop = False
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtHelp)
        Me.gpbMessage.Location = New System.Drawing.Point(512, 32)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(472, 136)
        Me.gpbMessage.TabIndex = 15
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
        Me.rtxtHelp.Size = New System.Drawing.Size(456, 112)
        Me.rtxtHelp.TabIndex = 59
        Me.rtxtHelp.TabStop = False
        Me.rtxtHelp.Text = ""
        '
        'tclJyoutaiSettei
        '
        Me.tclJyoutaiSettei.Controls.Add(Me.tabTenkai)
        Me.tclJyoutaiSettei.Controls.Add(Me.tabEnsen)
        Me.tclJyoutaiSettei.Controls.Add(Me.tabKaisyuu)
        Me.tclJyoutaiSettei.ItemSize = New System.Drawing.Size(144, 25)
        Me.tclJyoutaiSettei.Location = New System.Drawing.Point(8, 16)
        Me.tclJyoutaiSettei.Name = "tclJyoutaiSettei"
        Me.tclJyoutaiSettei.SelectedIndex = 0
        Me.tclJyoutaiSettei.Size = New System.Drawing.Size(456, 408)
        Me.tclJyoutaiSettei.TabIndex = 0
        '
        'tabTenkai
        '
        Me.tabTenkai.BackColor = System.Drawing.SystemColors.Control
        Me.tabTenkai.Controls.Add(Me.gpbTTS03)
        Me.tabTenkai.Controls.Add(Me.gpbTTS02)
        Me.tabTenkai.Location = New System.Drawing.Point(4, 29)
        Me.tabTenkai.Margin = New System.Windows.Forms.Padding(0)
        Me.tabTenkai.Name = "tabTenkai"
        Me.tabTenkai.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTenkai.Size = New System.Drawing.Size(448, 375)
        Me.tabTenkai.TabIndex = 0
        Me.tabTenkai.Text = "■ 吊 金 車 展 開 時"
        '
        'gpbTTS03
        '
        Me.gpbTTS03.Controls.Add(Me.cmbTTS03_TenkaiHoukou)
        Me.gpbTTS03.Controls.Add(Me.txtTTS03_SGWind)
        Me.gpbTTS03.Controls.Add(Me.txtTTS03_MaxShijiTenTension)
        Me.gpbTTS03.Controls.Add(Me.txtTTS03_ShijikiWeight)
        Me.gpbTTS03.Controls.Add(Me.txtTTS03_TsuriSpace)
        Me.gpbTTS03.Controls.Add(Me.txtTTS03_TsuriDanmenseki)
        Me.gpbTTS03.Controls.Add(Me.txtTTS03_TsuriWeight)
        Me.gpbTTS03.Controls.Add(Label2)
        Me.gpbTTS03.Controls.Add(Label3)
        Me.gpbTTS03.Controls.Add(Label4)
        Me.gpbTTS03.Controls.Add(Label5)
        Me.gpbTTS03.Controls.Add(Me.lblTTS03_MaxShijiTenTensionTani)
        Me.gpbTTS03.Controls.Add(Label7)
        Me.gpbTTS03.Controls.Add(Label30)
        Me.gpbTTS03.Controls.Add(Label31)
        Me.gpbTTS03.Controls.Add(Me.txtTTS03_SentanWeightOther)
        Me.gpbTTS03.Controls.Add(Me.txtTTS03_SentanWeight)
        Me.gpbTTS03.Controls.Add(Label32)
        Me.gpbTTS03.Controls.Add(Label33)
        Me.gpbTTS03.Location = New System.Drawing.Point(8, 184)
        Me.gpbTTS03.Name = "gpbTTS03"
        Me.gpbTTS03.Size = New System.Drawing.Size(432, 184)
        Me.gpbTTS03.TabIndex = 1
        Me.gpbTTS03.TabStop = False
        Me.gpbTTS03.Text = "設計条件3"
        '
        'cmbTTS03_TenkaiHoukou
        '
        Me.cmbTTS03_TenkaiHoukou.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTTS03_TenkaiHoukou.FormattingEnabled = True
        Me.cmbTTS03_TenkaiHoukou.Items.AddRange(New Object() {"(D) ―――> (E)", "(D) <――― (E)"})
        Me.cmbTTS03_TenkaiHoukou.Location = New System.Drawing.Point(106, 154)
        Me.cmbTTS03_TenkaiHoukou.Memo = Nothing
        Me.cmbTTS03_TenkaiHoukou.Name = "cmbTTS03_TenkaiHoukou"
        Me.cmbTTS03_TenkaiHoukou.Name2 = Nothing
        Me.cmbTTS03_TenkaiHoukou.Size = New System.Drawing.Size(120, 20)
        Me.cmbTTS03_TenkaiHoukou.TabIndex = 8
        Me.cmbTTS03_TenkaiHoukou.ValueMember2 = Nothing
        Me.cmbTTS03_TenkaiHoukou.ValueMember3 = Nothing
        Me.cmbTTS03_TenkaiHoukou.ValueMember4 = Nothing
        Me.cmbTTS03_TenkaiHoukou.ValueMember5 = Nothing
        '
        'txtTTS03_SGWind
        '
        Me.txtTTS03_SGWind.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS03_SGWind.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtTTS03_SGWind.Location = New System.Drawing.Point(336, 126)
        Me.txtTTS03_SGWind.MaxLength = 2
        Me.txtTTS03_SGWind.Memo = Nothing
        Me.txtTTS03_SGWind.Name = "txtTTS03_SGWind"
        Me.txtTTS03_SGWind.Name2 = "作業時検討風速"
        Me.txtTTS03_SGWind.Size = New System.Drawing.Size(40, 19)
        Me.txtTTS03_SGWind.StringList = Nothing
        Me.txtTTS03_SGWind.TabIndex = 7
        Me.txtTTS03_SGWind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTTS03_MaxShijiTenTension
        '
        Me.txtTTS03_MaxShijiTenTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS03_MaxShijiTenTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS03_MaxShijiTenTension.Location = New System.Drawing.Point(106, 126)
        Me.txtTTS03_MaxShijiTenTension.MaxLength = 6
        Me.txtTTS03_MaxShijiTenTension.Memo = Nothing
        Me.txtTTS03_MaxShijiTenTension.Name = "txtTTS03_MaxShijiTenTension"
        Me.txtTTS03_MaxShijiTenTension.Name2 = "最大支持点張力"
        Me.txtTTS03_MaxShijiTenTension.Size = New System.Drawing.Size(40, 19)
        Me.txtTTS03_MaxShijiTenTension.StringList = Nothing
        Me.txtTTS03_MaxShijiTenTension.TabIndex = 6
        Me.txtTTS03_MaxShijiTenTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTTS03_ShijikiWeight
        '
        Me.txtTTS03_ShijikiWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS03_ShijikiWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS03_ShijikiWeight.Location = New System.Drawing.Point(336, 99)
        Me.txtTTS03_ShijikiWeight.MaxLength = 6
        Me.txtTTS03_ShijikiWeight.Memo = Nothing
        Me.txtTTS03_ShijikiWeight.Name = "txtTTS03_ShijikiWeight"
        Me.txtTTS03_ShijikiWeight.Name2 = "支持器(金車)重量"
        Me.txtTTS03_ShijikiWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtTTS03_ShijikiWeight.StringList = Nothing
        Me.txtTTS03_ShijikiWeight.TabIndex = 5
        Me.txtTTS03_ShijikiWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTTS03_TsuriSpace
        '
        Me.txtTTS03_TsuriSpace.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS03_TsuriSpace.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtTTS03_TsuriSpace.Location = New System.Drawing.Point(106, 99)
        Me.txtTTS03_TsuriSpace.MaxLength = 2
        Me.txtTTS03_TsuriSpace.Memo = Nothing
        Me.txtTTS03_TsuriSpace.Name = "txtTTS03_TsuriSpace"
        Me.txtTTS03_TsuriSpace.Name2 = "吊金車間隔"
        Me.txtTTS03_TsuriSpace.Size = New System.Drawing.Size(40, 19)
        Me.txtTTS03_TsuriSpace.StringList = Nothing
        Me.txtTTS03_TsuriSpace.TabIndex = 4
        Me.txtTTS03_TsuriSpace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTTS03_TsuriDanmenseki
        '
        Me.txtTTS03_TsuriDanmenseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS03_TsuriDanmenseki.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS03_TsuriDanmenseki.Location = New System.Drawing.Point(336, 72)
        Me.txtTTS03_TsuriDanmenseki.MaxLength = 4
        Me.txtTTS03_TsuriDanmenseki.Memo = Nothing
        Me.txtTTS03_TsuriDanmenseki.Name = "txtTTS03_TsuriDanmenseki"
        Me.txtTTS03_TsuriDanmenseki.Name2 = "吊金車断面積"
        Me.txtTTS03_TsuriDanmenseki.Size = New System.Drawing.Size(40, 19)
        Me.txtTTS03_TsuriDanmenseki.StringList = Nothing
        Me.txtTTS03_TsuriDanmenseki.TabIndex = 3
        Me.txtTTS03_TsuriDanmenseki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTTS03_TsuriWeight
        '
        Me.txtTTS03_TsuriWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS03_TsuriWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS03_TsuriWeight.Location = New System.Drawing.Point(106, 72)
        Me.txtTTS03_TsuriWeight.MaxLength = 5
        Me.txtTTS03_TsuriWeight.Memo = Nothing
        Me.txtTTS03_TsuriWeight.Name = "txtTTS03_TsuriWeight"
        Me.txtTTS03_TsuriWeight.Name2 = "吊金車重量"
        Me.txtTTS03_TsuriWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtTTS03_TsuriWeight.StringList = Nothing
        Me.txtTTS03_TsuriWeight.TabIndex = 2
        Me.txtTTS03_TsuriWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTTS03_MaxShijiTenTensionTani
        '
        Me.lblTTS03_MaxShijiTenTensionTani.AutoSize = True
        Me.lblTTS03_MaxShijiTenTensionTani.Location = New System.Drawing.Point(146, 129)
        Me.lblTTS03_MaxShijiTenTensionTani.Name = "lblTTS03_MaxShijiTenTensionTani"
        Me.lblTTS03_MaxShijiTenTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblTTS03_MaxShijiTenTensionTani.TabIndex = 2
        Me.lblTTS03_MaxShijiTenTensionTani.Text = "[kgf]"
        '
        'txtTTS03_SentanWeightOther
        '
        Me.txtTTS03_SentanWeightOther.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS03_SentanWeightOther.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtTTS03_SentanWeightOther.Location = New System.Drawing.Point(192, 45)
        Me.txtTTS03_SentanWeightOther.MaxLength = 2
        Me.txtTTS03_SentanWeightOther.Memo = Nothing
        Me.txtTTS03_SentanWeightOther.Name = "txtTTS03_SentanWeightOther"
        Me.txtTTS03_SentanWeightOther.Name2 = "先端の重量(その他)"
        Me.txtTTS03_SentanWeightOther.Size = New System.Drawing.Size(40, 19)
        Me.txtTTS03_SentanWeightOther.StringList = Nothing
        Me.txtTTS03_SentanWeightOther.TabIndex = 1
        Me.txtTTS03_SentanWeightOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTTS03_SentanWeight
        '
        Me.txtTTS03_SentanWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS03_SentanWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtTTS03_SentanWeight.Location = New System.Drawing.Point(192, 16)
        Me.txtTTS03_SentanWeight.MaxLength = 2
        Me.txtTTS03_SentanWeight.Memo = Nothing
        Me.txtTTS03_SentanWeight.Name = "txtTTS03_SentanWeight"
        Me.txtTTS03_SentanWeight.Name2 = "先端の重量(自走器、ヨーク等)"
        Me.txtTTS03_SentanWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtTTS03_SentanWeight.StringList = Nothing
        Me.txtTTS03_SentanWeight.TabIndex = 0
        Me.txtTTS03_SentanWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbTTS02
        '
        Me.gpbTTS02.Controls.Add(Me.cmbTTS02_HuzokuRDN)
        Me.gpbTTS02.Controls.Add(Me.cmbTTS02_Huzoku)
        Me.gpbTTS02.Controls.Add(Me.txtTTS02_RenketsuRopeTensionZoukaritsu)
        Me.gpbTTS02.Controls.Add(Me.cmbTTS02_Shiji)
        Me.gpbTTS02.Controls.Add(Me.txtTTS02_RenketsuRopeIniTension)
        Me.gpbTTS02.Controls.Add(Me.cmbTTS02_ShijiRD)
        Me.gpbTTS02.Controls.Add(Label34)
        Me.gpbTTS02.Controls.Add(Me.txtTTS02_ShijiDanseiKeisuu)
        Me.gpbTTS02.Controls.Add(Me.lblTTS02_RenketsuRopeIniTensionTani)
        Me.gpbTTS02.Controls.Add(Label35)
        Me.gpbTTS02.Controls.Add(Me.txtTTS02_HuzokuTensionZoukaritsu)
        Me.gpbTTS02.Controls.Add(Me.txtTTS02_ShijiTensionZoukaritsu)
        Me.gpbTTS02.Controls.Add(Me.cmbTTS02_RenketsuRope)
        Me.gpbTTS02.Controls.Add(Label36)
        Me.gpbTTS02.Controls.Add(Me.txtTTS02_HuzokuIniTension)
        Me.gpbTTS02.Controls.Add(Label37)
        Me.gpbTTS02.Controls.Add(Label38)
        Me.gpbTTS02.Controls.Add(Me.lblTTS02_ShijiDanseiKeisuuTani)
        Me.gpbTTS02.Controls.Add(Label39)
        Me.gpbTTS02.Controls.Add(Label60)
        Me.gpbTTS02.Controls.Add(Label61)
        Me.gpbTTS02.Controls.Add(Me.lblTTS02_HuzokuIniTensionTani)
        Me.gpbTTS02.Controls.Add(Label62)
        Me.gpbTTS02.Location = New System.Drawing.Point(8, 8)
        Me.gpbTTS02.Name = "gpbTTS02"
        Me.gpbTTS02.Size = New System.Drawing.Size(432, 168)
        Me.gpbTTS02.TabIndex = 0
        Me.gpbTTS02.TabStop = False
        Me.gpbTTS02.Text = "設計条件2"
        '
        'cmbTTS02_HuzokuRDN
        '
        Me.cmbTTS02_HuzokuRDN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTTS02_HuzokuRDN.FormattingEnabled = True
        Me.cmbTTS02_HuzokuRDN.Items.AddRange(New Object() {"ロープ", "電力線", "無　し"})
        Me.cmbTTS02_HuzokuRDN.Location = New System.Drawing.Point(80, 67)
        Me.cmbTTS02_HuzokuRDN.Memo = Nothing
        Me.cmbTTS02_HuzokuRDN.Name = "cmbTTS02_HuzokuRDN"
        Me.cmbTTS02_HuzokuRDN.Name2 = Nothing
        Me.cmbTTS02_HuzokuRDN.Size = New System.Drawing.Size(64, 20)
        Me.cmbTTS02_HuzokuRDN.TabIndex = 4
        Me.cmbTTS02_HuzokuRDN.ValueMember2 = Nothing
        Me.cmbTTS02_HuzokuRDN.ValueMember3 = Nothing
        Me.cmbTTS02_HuzokuRDN.ValueMember4 = Nothing
        Me.cmbTTS02_HuzokuRDN.ValueMember5 = Nothing
        '
        'cmbTTS02_Huzoku
        '
        Me.cmbTTS02_Huzoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTTS02_Huzoku.FormattingEnabled = True
        Me.cmbTTS02_Huzoku.Location = New System.Drawing.Point(144, 67)
        Me.cmbTTS02_Huzoku.Memo = Nothing
        Me.cmbTTS02_Huzoku.Name = "cmbTTS02_Huzoku"
        Me.cmbTTS02_Huzoku.Name2 = Nothing
        Me.cmbTTS02_Huzoku.Size = New System.Drawing.Size(280, 20)
        Me.cmbTTS02_Huzoku.TabIndex = 5
        Me.cmbTTS02_Huzoku.ValueMember2 = Nothing
        Me.cmbTTS02_Huzoku.ValueMember3 = Nothing
        Me.cmbTTS02_Huzoku.ValueMember4 = Nothing
        Me.cmbTTS02_Huzoku.ValueMember5 = Nothing
        '
        'txtTTS02_RenketsuRopeTensionZoukaritsu
        '
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.Location = New System.Drawing.Point(380, 139)
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.MaxLength = 5
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.Memo = Nothing
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.Name = "txtTTS02_RenketsuRopeTensionZoukaritsu"
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.Name2 = "連結ロープ張力増加率"
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.Size = New System.Drawing.Size(44, 19)
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.StringList = Nothing
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.TabIndex = 10
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbTTS02_Shiji
        '
        Me.cmbTTS02_Shiji.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTTS02_Shiji.FormattingEnabled = True
        Me.cmbTTS02_Shiji.Location = New System.Drawing.Point(144, 19)
        Me.cmbTTS02_Shiji.Memo = Nothing
        Me.cmbTTS02_Shiji.Name = "cmbTTS02_Shiji"
        Me.cmbTTS02_Shiji.Name2 = Nothing
        Me.cmbTTS02_Shiji.Size = New System.Drawing.Size(280, 20)
        Me.cmbTTS02_Shiji.TabIndex = 1
        Me.cmbTTS02_Shiji.ValueMember2 = Nothing
        Me.cmbTTS02_Shiji.ValueMember3 = Nothing
        Me.cmbTTS02_Shiji.ValueMember4 = Nothing
        Me.cmbTTS02_Shiji.ValueMember5 = Nothing
        '
        'txtTTS02_RenketsuRopeIniTension
        '
        Me.txtTTS02_RenketsuRopeIniTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS02_RenketsuRopeIniTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS02_RenketsuRopeIniTension.Location = New System.Drawing.Point(144, 139)
        Me.txtTTS02_RenketsuRopeIniTension.MaxLength = 5
        Me.txtTTS02_RenketsuRopeIniTension.Memo = Nothing
        Me.txtTTS02_RenketsuRopeIniTension.Name = "txtTTS02_RenketsuRopeIniTension"
        Me.txtTTS02_RenketsuRopeIniTension.Name2 = "連結ロープ初期張力"
        Me.txtTTS02_RenketsuRopeIniTension.Size = New System.Drawing.Size(44, 19)
        Me.txtTTS02_RenketsuRopeIniTension.StringList = Nothing
        Me.txtTTS02_RenketsuRopeIniTension.TabIndex = 9
        Me.txtTTS02_RenketsuRopeIniTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbTTS02_ShijiRD
        '
        Me.cmbTTS02_ShijiRD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTTS02_ShijiRD.FormattingEnabled = True
        Me.cmbTTS02_ShijiRD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbTTS02_ShijiRD.Location = New System.Drawing.Point(80, 19)
        Me.cmbTTS02_ShijiRD.Memo = Nothing
        Me.cmbTTS02_ShijiRD.Name = "cmbTTS02_ShijiRD"
        Me.cmbTTS02_ShijiRD.Name2 = Nothing
        Me.cmbTTS02_ShijiRD.Size = New System.Drawing.Size(64, 20)
        Me.cmbTTS02_ShijiRD.TabIndex = 0
        Me.cmbTTS02_ShijiRD.ValueMember2 = Nothing
        Me.cmbTTS02_ShijiRD.ValueMember3 = Nothing
        Me.cmbTTS02_ShijiRD.ValueMember4 = Nothing
        Me.cmbTTS02_ShijiRD.ValueMember5 = Nothing
        '
        'txtTTS02_ShijiDanseiKeisuu
        '
        Me.txtTTS02_ShijiDanseiKeisuu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS02_ShijiDanseiKeisuu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS02_ShijiDanseiKeisuu.Location = New System.Drawing.Point(144, 43)
        Me.txtTTS02_ShijiDanseiKeisuu.MaxLength = 6
        Me.txtTTS02_ShijiDanseiKeisuu.Memo = Nothing
        Me.txtTTS02_ShijiDanseiKeisuu.Name = "txtTTS02_ShijiDanseiKeisuu"
        Me.txtTTS02_ShijiDanseiKeisuu.Name2 = "支持線弾性係数"
        Me.txtTTS02_ShijiDanseiKeisuu.Size = New System.Drawing.Size(44, 19)
        Me.txtTTS02_ShijiDanseiKeisuu.StringList = Nothing
        Me.txtTTS02_ShijiDanseiKeisuu.TabIndex = 2
        Me.txtTTS02_ShijiDanseiKeisuu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTTS02_RenketsuRopeIniTensionTani
        '
        Me.lblTTS02_RenketsuRopeIniTensionTani.AutoSize = True
        Me.lblTTS02_RenketsuRopeIniTensionTani.Location = New System.Drawing.Point(192, 142)
        Me.lblTTS02_RenketsuRopeIniTensionTani.Name = "lblTTS02_RenketsuRopeIniTensionTani"
        Me.lblTTS02_RenketsuRopeIniTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblTTS02_RenketsuRopeIniTensionTani.TabIndex = 18
        Me.lblTTS02_RenketsuRopeIniTensionTani.Text = "[kgf]"
        '
        'txtTTS02_HuzokuTensionZoukaritsu
        '
        Me.txtTTS02_HuzokuTensionZoukaritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS02_HuzokuTensionZoukaritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS02_HuzokuTensionZoukaritsu.Location = New System.Drawing.Point(380, 91)
        Me.txtTTS02_HuzokuTensionZoukaritsu.MaxLength = 5
        Me.txtTTS02_HuzokuTensionZoukaritsu.Memo = Nothing
        Me.txtTTS02_HuzokuTensionZoukaritsu.Name = "txtTTS02_HuzokuTensionZoukaritsu"
        Me.txtTTS02_HuzokuTensionZoukaritsu.Name2 = "付属線張力増加率"
        Me.txtTTS02_HuzokuTensionZoukaritsu.Size = New System.Drawing.Size(44, 19)
        Me.txtTTS02_HuzokuTensionZoukaritsu.StringList = Nothing
        Me.txtTTS02_HuzokuTensionZoukaritsu.TabIndex = 7
        Me.txtTTS02_HuzokuTensionZoukaritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTTS02_ShijiTensionZoukaritsu
        '
        Me.txtTTS02_ShijiTensionZoukaritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS02_ShijiTensionZoukaritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS02_ShijiTensionZoukaritsu.Location = New System.Drawing.Point(380, 43)
        Me.txtTTS02_ShijiTensionZoukaritsu.MaxLength = 5
        Me.txtTTS02_ShijiTensionZoukaritsu.Memo = Nothing
        Me.txtTTS02_ShijiTensionZoukaritsu.Name = "txtTTS02_ShijiTensionZoukaritsu"
        Me.txtTTS02_ShijiTensionZoukaritsu.Name2 = "支持線張力増加率"
        Me.txtTTS02_ShijiTensionZoukaritsu.Size = New System.Drawing.Size(44, 19)
        Me.txtTTS02_ShijiTensionZoukaritsu.StringList = Nothing
        Me.txtTTS02_ShijiTensionZoukaritsu.TabIndex = 3
        Me.txtTTS02_ShijiTensionZoukaritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbTTS02_RenketsuRope
        '
        Me.cmbTTS02_RenketsuRope.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTTS02_RenketsuRope.FormattingEnabled = True
        Me.cmbTTS02_RenketsuRope.Location = New System.Drawing.Point(80, 115)
        Me.cmbTTS02_RenketsuRope.Memo = Nothing
        Me.cmbTTS02_RenketsuRope.Name = "cmbTTS02_RenketsuRope"
        Me.cmbTTS02_RenketsuRope.Name2 = Nothing
        Me.cmbTTS02_RenketsuRope.Size = New System.Drawing.Size(344, 20)
        Me.cmbTTS02_RenketsuRope.TabIndex = 8
        Me.cmbTTS02_RenketsuRope.ValueMember2 = Nothing
        Me.cmbTTS02_RenketsuRope.ValueMember3 = Nothing
        Me.cmbTTS02_RenketsuRope.ValueMember4 = Nothing
        Me.cmbTTS02_RenketsuRope.ValueMember5 = Nothing
        '
        'txtTTS02_HuzokuIniTension
        '
        Me.txtTTS02_HuzokuIniTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTTS02_HuzokuIniTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTTS02_HuzokuIniTension.Location = New System.Drawing.Point(144, 91)
        Me.txtTTS02_HuzokuIniTension.MaxLength = 5
        Me.txtTTS02_HuzokuIniTension.Memo = Nothing
        Me.txtTTS02_HuzokuIniTension.Name = "txtTTS02_HuzokuIniTension"
        Me.txtTTS02_HuzokuIniTension.Name2 = "付属線初期張力"
        Me.txtTTS02_HuzokuIniTension.Size = New System.Drawing.Size(44, 19)
        Me.txtTTS02_HuzokuIniTension.StringList = Nothing
        Me.txtTTS02_HuzokuIniTension.TabIndex = 6
        Me.txtTTS02_HuzokuIniTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTTS02_ShijiDanseiKeisuuTani
        '
        Me.lblTTS02_ShijiDanseiKeisuuTani.AutoSize = True
        Me.lblTTS02_ShijiDanseiKeisuuTani.Location = New System.Drawing.Point(192, 46)
        Me.lblTTS02_ShijiDanseiKeisuuTani.Name = "lblTTS02_ShijiDanseiKeisuuTani"
        Me.lblTTS02_ShijiDanseiKeisuuTani.Size = New System.Drawing.Size(95, 12)
        Me.lblTTS02_ShijiDanseiKeisuuTani.TabIndex = 14
        Me.lblTTS02_ShijiDanseiKeisuuTani.Text = "× 10³[kgf/mm²]"
        '
        'lblTTS02_HuzokuIniTensionTani
        '
        Me.lblTTS02_HuzokuIniTensionTani.AutoSize = True
        Me.lblTTS02_HuzokuIniTensionTani.Location = New System.Drawing.Point(192, 94)
        Me.lblTTS02_HuzokuIniTensionTani.Name = "lblTTS02_HuzokuIniTensionTani"
        Me.lblTTS02_HuzokuIniTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblTTS02_HuzokuIniTensionTani.TabIndex = 17
        Me.lblTTS02_HuzokuIniTensionTani.Text = "[kgf]"
        '
        'tabEnsen
        '
        Me.tabEnsen.BackColor = System.Drawing.SystemColors.Control
        Me.tabEnsen.Controls.Add(Me.gpbENS03)
        Me.tabEnsen.Controls.Add(Me.gpbENS02)
        Me.tabEnsen.Location = New System.Drawing.Point(4, 29)
        Me.tabEnsen.Margin = New System.Windows.Forms.Padding(0)
        Me.tabEnsen.Name = "tabEnsen"
        Me.tabEnsen.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEnsen.Size = New System.Drawing.Size(448, 375)
        Me.tabEnsen.TabIndex = 1
        Me.tabEnsen.Text = "■ 延線(引き抜き)時 "
        '
        'gpbENS03
        '
        Me.gpbENS03.Controls.Add(Me.cmbENS03_EnsenHoukou)
        Me.gpbENS03.Controls.Add(Me.txtENS03_SGWind)
        Me.gpbENS03.Controls.Add(Me.txtENS03_MaxShijiTenTension)
        Me.gpbENS03.Controls.Add(Me.txtENS03_ShijikiWeight)
        Me.gpbENS03.Controls.Add(Me.txtENS03_TsuriSpace)
        Me.gpbENS03.Controls.Add(Me.txtENS03_TsuriDanmenseki)
        Me.gpbENS03.Controls.Add(Me.txtENS03_TsuriWeight)
        Me.gpbENS03.Controls.Add(Label25)
        Me.gpbENS03.Controls.Add(Label23)
        Me.gpbENS03.Controls.Add(Label27)
        Me.gpbENS03.Controls.Add(Label28)
        Me.gpbENS03.Controls.Add(Me.lblENS03_MaxShijiTenTensionTani)
        Me.gpbENS03.Controls.Add(Label26)
        Me.gpbENS03.Controls.Add(Label24)
        Me.gpbENS03.Controls.Add(Label22)
        Me.gpbENS03.Controls.Add(Me.txtENS03_SentanWeightOther)
        Me.gpbENS03.Controls.Add(Me.txtENS03_SentanWeight)
        Me.gpbENS03.Controls.Add(Label21)
        Me.gpbENS03.Controls.Add(Label20)
        Me.gpbENS03.Location = New System.Drawing.Point(8, 184)
        Me.gpbENS03.Name = "gpbENS03"
        Me.gpbENS03.Size = New System.Drawing.Size(432, 184)
        Me.gpbENS03.TabIndex = 1
        Me.gpbENS03.TabStop = False
        Me.gpbENS03.Text = "設計条件3"
        '
        'cmbENS03_EnsenHoukou
        '
        Me.cmbENS03_EnsenHoukou.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS03_EnsenHoukou.FormattingEnabled = True
        Me.cmbENS03_EnsenHoukou.Items.AddRange(New Object() {"(D) ―――> (E)", "(D) <――― (E)"})
        Me.cmbENS03_EnsenHoukou.Location = New System.Drawing.Point(106, 154)
        Me.cmbENS03_EnsenHoukou.Memo = Nothing
        Me.cmbENS03_EnsenHoukou.Name = "cmbENS03_EnsenHoukou"
        Me.cmbENS03_EnsenHoukou.Name2 = Nothing
        Me.cmbENS03_EnsenHoukou.Size = New System.Drawing.Size(120, 20)
        Me.cmbENS03_EnsenHoukou.TabIndex = 8
        Me.cmbENS03_EnsenHoukou.ValueMember2 = Nothing
        Me.cmbENS03_EnsenHoukou.ValueMember3 = Nothing
        Me.cmbENS03_EnsenHoukou.ValueMember4 = Nothing
        Me.cmbENS03_EnsenHoukou.ValueMember5 = Nothing
        '
        'txtENS03_SGWind
        '
        Me.txtENS03_SGWind.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS03_SGWind.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtENS03_SGWind.Location = New System.Drawing.Point(336, 126)
        Me.txtENS03_SGWind.MaxLength = 2
        Me.txtENS03_SGWind.Memo = Nothing
        Me.txtENS03_SGWind.Name = "txtENS03_SGWind"
        Me.txtENS03_SGWind.Name2 = "作業時検討風速"
        Me.txtENS03_SGWind.Size = New System.Drawing.Size(40, 19)
        Me.txtENS03_SGWind.StringList = Nothing
        Me.txtENS03_SGWind.TabIndex = 7
        Me.txtENS03_SGWind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENS03_MaxShijiTenTension
        '
        Me.txtENS03_MaxShijiTenTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS03_MaxShijiTenTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtENS03_MaxShijiTenTension.Location = New System.Drawing.Point(106, 126)
        Me.txtENS03_MaxShijiTenTension.MaxLength = 6
        Me.txtENS03_MaxShijiTenTension.Memo = Nothing
        Me.txtENS03_MaxShijiTenTension.Name = "txtENS03_MaxShijiTenTension"
        Me.txtENS03_MaxShijiTenTension.Name2 = "最大支持点張力"
        Me.txtENS03_MaxShijiTenTension.Size = New System.Drawing.Size(40, 19)
        Me.txtENS03_MaxShijiTenTension.StringList = Nothing
        Me.txtENS03_MaxShijiTenTension.TabIndex = 6
        Me.txtENS03_MaxShijiTenTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENS03_ShijikiWeight
        '
        Me.txtENS03_ShijikiWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS03_ShijikiWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtENS03_ShijikiWeight.Location = New System.Drawing.Point(336, 99)
        Me.txtENS03_ShijikiWeight.MaxLength = 6
        Me.txtENS03_ShijikiWeight.Memo = Nothing
        Me.txtENS03_ShijikiWeight.Name = "txtENS03_ShijikiWeight"
        Me.txtENS03_ShijikiWeight.Name2 = "支持器(金車)重量"
        Me.txtENS03_ShijikiWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtENS03_ShijikiWeight.StringList = Nothing
        Me.txtENS03_ShijikiWeight.TabIndex = 5
        Me.txtENS03_ShijikiWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENS03_TsuriSpace
        '
        Me.txtENS03_TsuriSpace.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS03_TsuriSpace.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtENS03_TsuriSpace.Location = New System.Drawing.Point(106, 99)
        Me.txtENS03_TsuriSpace.MaxLength = 2
        Me.txtENS03_TsuriSpace.Memo = Nothing
        Me.txtENS03_TsuriSpace.Name = "txtENS03_TsuriSpace"
        Me.txtENS03_TsuriSpace.Name2 = "吊金車間隔"
        Me.txtENS03_TsuriSpace.Size = New System.Drawing.Size(40, 19)
        Me.txtENS03_TsuriSpace.StringList = Nothing
        Me.txtENS03_TsuriSpace.TabIndex = 4
        Me.txtENS03_TsuriSpace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENS03_TsuriDanmenseki
        '
        Me.txtENS03_TsuriDanmenseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS03_TsuriDanmenseki.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtENS03_TsuriDanmenseki.Location = New System.Drawing.Point(336, 72)
        Me.txtENS03_TsuriDanmenseki.MaxLength = 4
        Me.txtENS03_TsuriDanmenseki.Memo = Nothing
        Me.txtENS03_TsuriDanmenseki.Name = "txtENS03_TsuriDanmenseki"
        Me.txtENS03_TsuriDanmenseki.Name2 = "吊金車断面積"
        Me.txtENS03_TsuriDanmenseki.Size = New System.Drawing.Size(40, 19)
        Me.txtENS03_TsuriDanmenseki.StringList = Nothing
        Me.txtENS03_TsuriDanmenseki.TabIndex = 3
        Me.txtENS03_TsuriDanmenseki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENS03_TsuriWeight
        '
        Me.txtENS03_TsuriWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS03_TsuriWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtENS03_TsuriWeight.Location = New System.Drawing.Point(106, 72)
        Me.txtENS03_TsuriWeight.MaxLength = 5
        Me.txtENS03_TsuriWeight.Memo = Nothing
        Me.txtENS03_TsuriWeight.Name = "txtENS03_TsuriWeight"
        Me.txtENS03_TsuriWeight.Name2 = "吊金車重量"
        Me.txtENS03_TsuriWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtENS03_TsuriWeight.StringList = Nothing
        Me.txtENS03_TsuriWeight.TabIndex = 2
        Me.txtENS03_TsuriWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblENS03_MaxShijiTenTensionTani
        '
        Me.lblENS03_MaxShijiTenTensionTani.AutoSize = True
        Me.lblENS03_MaxShijiTenTensionTani.Location = New System.Drawing.Point(146, 129)
        Me.lblENS03_MaxShijiTenTensionTani.Name = "lblENS03_MaxShijiTenTensionTani"
        Me.lblENS03_MaxShijiTenTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblENS03_MaxShijiTenTensionTani.TabIndex = 2
        Me.lblENS03_MaxShijiTenTensionTani.Text = "[kgf]"
        '
        'txtENS03_SentanWeightOther
        '
        Me.txtENS03_SentanWeightOther.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS03_SentanWeightOther.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtENS03_SentanWeightOther.Location = New System.Drawing.Point(278, 45)
        Me.txtENS03_SentanWeightOther.MaxLength = 2
        Me.txtENS03_SentanWeightOther.Memo = Nothing
        Me.txtENS03_SentanWeightOther.Name = "txtENS03_SentanWeightOther"
        Me.txtENS03_SentanWeightOther.Name2 = "先端の重量(その他)"
        Me.txtENS03_SentanWeightOther.Size = New System.Drawing.Size(40, 19)
        Me.txtENS03_SentanWeightOther.StringList = Nothing
        Me.txtENS03_SentanWeightOther.TabIndex = 1
        Me.txtENS03_SentanWeightOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENS03_SentanWeight
        '
        Me.txtENS03_SentanWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS03_SentanWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtENS03_SentanWeight.Location = New System.Drawing.Point(278, 16)
        Me.txtENS03_SentanWeight.MaxLength = 2
        Me.txtENS03_SentanWeight.Memo = Nothing
        Me.txtENS03_SentanWeight.Name = "txtENS03_SentanWeight"
        Me.txtENS03_SentanWeight.Name2 = "先端の重量(カウンターウェイト、延線ヨーク)"
        Me.txtENS03_SentanWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtENS03_SentanWeight.StringList = Nothing
        Me.txtENS03_SentanWeight.TabIndex = 0
        Me.txtENS03_SentanWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbENS02
        '
        Me.gpbENS02.Controls.Add(Me.cmbENS02_HikiRD)
        Me.gpbENS02.Controls.Add(Me.cmbENS02_Hiki)
        Me.gpbENS02.Controls.Add(Me.cmbENS02_TsukeRD)
        Me.gpbENS02.Controls.Add(Me.cmbENS02_Tsuke)
        Me.gpbENS02.Controls.Add(Me.cmbENS02_Shiji)
        Me.gpbENS02.Controls.Add(Me.cmbENS02_ShijiRD)
        Me.gpbENS02.Controls.Add(Me.txtENS02_ShijiDanseiKeisuu)
        Me.gpbENS02.Controls.Add(Me.txtENS02_TsukeTensionZoukaritsu)
        Me.gpbENS02.Controls.Add(Me.txtENS02_ShijiTensionZoukaritsu)
        Me.gpbENS02.Controls.Add(Me.cmbENS02_RenketsuRopeRN)
        Me.gpbENS02.Controls.Add(Me.cmbENS02_RenketsuRope)
        Me.gpbENS02.Controls.Add(Label59)
        Me.gpbENS02.Controls.Add(Label58)
        Me.gpbENS02.Controls.Add(Me.txtENS02_TsukeIniTension)
        Me.gpbENS02.Controls.Add(Label57)
        Me.gpbENS02.Controls.Add(Label56)
        Me.gpbENS02.Controls.Add(Me.lblENS02_ShijiDanseiKeisuuTani)
        Me.gpbENS02.Controls.Add(Label19)
        Me.gpbENS02.Controls.Add(Label18)
        Me.gpbENS02.Controls.Add(Label16)
        Me.gpbENS02.Controls.Add(Me.lblENS02_TsukeIniTensionTani)
        Me.gpbENS02.Controls.Add(Label17)
        Me.gpbENS02.Location = New System.Drawing.Point(8, 8)
        Me.gpbENS02.Name = "gpbENS02"
        Me.gpbENS02.Size = New System.Drawing.Size(432, 168)
        Me.gpbENS02.TabIndex = 0
        Me.gpbENS02.TabStop = False
        Me.gpbENS02.Text = "設計条件2"
        '
        'cmbENS02_HikiRD
        '
        Me.cmbENS02_HikiRD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS02_HikiRD.FormattingEnabled = True
        Me.cmbENS02_HikiRD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbENS02_HikiRD.Location = New System.Drawing.Point(80, 140)
        Me.cmbENS02_HikiRD.Memo = Nothing
        Me.cmbENS02_HikiRD.Name = "cmbENS02_HikiRD"
        Me.cmbENS02_HikiRD.Name2 = Nothing
        Me.cmbENS02_HikiRD.Size = New System.Drawing.Size(64, 20)
        Me.cmbENS02_HikiRD.TabIndex = 10
        Me.cmbENS02_HikiRD.ValueMember2 = Nothing
        Me.cmbENS02_HikiRD.ValueMember3 = Nothing
        Me.cmbENS02_HikiRD.ValueMember4 = Nothing
        Me.cmbENS02_HikiRD.ValueMember5 = Nothing
        '
        'cmbENS02_Hiki
        '
        Me.cmbENS02_Hiki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS02_Hiki.FormattingEnabled = True
        Me.cmbENS02_Hiki.Location = New System.Drawing.Point(144, 140)
        Me.cmbENS02_Hiki.Memo = Nothing
        Me.cmbENS02_Hiki.Name = "cmbENS02_Hiki"
        Me.cmbENS02_Hiki.Name2 = Nothing
        Me.cmbENS02_Hiki.Size = New System.Drawing.Size(280, 20)
        Me.cmbENS02_Hiki.TabIndex = 11
        Me.cmbENS02_Hiki.ValueMember2 = Nothing
        Me.cmbENS02_Hiki.ValueMember3 = Nothing
        Me.cmbENS02_Hiki.ValueMember4 = Nothing
        Me.cmbENS02_Hiki.ValueMember5 = Nothing
        '
        'cmbENS02_TsukeRD
        '
        Me.cmbENS02_TsukeRD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS02_TsukeRD.FormattingEnabled = True
        Me.cmbENS02_TsukeRD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbENS02_TsukeRD.Location = New System.Drawing.Point(80, 67)
        Me.cmbENS02_TsukeRD.Memo = Nothing
        Me.cmbENS02_TsukeRD.Name = "cmbENS02_TsukeRD"
        Me.cmbENS02_TsukeRD.Name2 = Nothing
        Me.cmbENS02_TsukeRD.Size = New System.Drawing.Size(64, 20)
        Me.cmbENS02_TsukeRD.TabIndex = 4
        Me.cmbENS02_TsukeRD.ValueMember2 = Nothing
        Me.cmbENS02_TsukeRD.ValueMember3 = Nothing
        Me.cmbENS02_TsukeRD.ValueMember4 = Nothing
        Me.cmbENS02_TsukeRD.ValueMember5 = Nothing
        '
        'cmbENS02_Tsuke
        '
        Me.cmbENS02_Tsuke.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS02_Tsuke.FormattingEnabled = True
        Me.cmbENS02_Tsuke.Location = New System.Drawing.Point(144, 67)
        Me.cmbENS02_Tsuke.Memo = Nothing
        Me.cmbENS02_Tsuke.Name = "cmbENS02_Tsuke"
        Me.cmbENS02_Tsuke.Name2 = Nothing
        Me.cmbENS02_Tsuke.Size = New System.Drawing.Size(280, 20)
        Me.cmbENS02_Tsuke.TabIndex = 5
        Me.cmbENS02_Tsuke.ValueMember2 = Nothing
        Me.cmbENS02_Tsuke.ValueMember3 = Nothing
        Me.cmbENS02_Tsuke.ValueMember4 = Nothing
        Me.cmbENS02_Tsuke.ValueMember5 = Nothing
        '
        'cmbENS02_Shiji
        '
        Me.cmbENS02_Shiji.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS02_Shiji.FormattingEnabled = True
        Me.cmbENS02_Shiji.Location = New System.Drawing.Point(144, 19)
        Me.cmbENS02_Shiji.Memo = Nothing
        Me.cmbENS02_Shiji.Name = "cmbENS02_Shiji"
        Me.cmbENS02_Shiji.Name2 = Nothing
        Me.cmbENS02_Shiji.Size = New System.Drawing.Size(280, 20)
        Me.cmbENS02_Shiji.TabIndex = 1
        Me.cmbENS02_Shiji.ValueMember2 = Nothing
        Me.cmbENS02_Shiji.ValueMember3 = Nothing
        Me.cmbENS02_Shiji.ValueMember4 = Nothing
        Me.cmbENS02_Shiji.ValueMember5 = Nothing
        '
        'cmbENS02_ShijiRD
        '
        Me.cmbENS02_ShijiRD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS02_ShijiRD.FormattingEnabled = True
        Me.cmbENS02_ShijiRD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbENS02_ShijiRD.Location = New System.Drawing.Point(80, 19)
        Me.cmbENS02_ShijiRD.Memo = Nothing
        Me.cmbENS02_ShijiRD.Name = "cmbENS02_ShijiRD"
        Me.cmbENS02_ShijiRD.Name2 = Nothing
        Me.cmbENS02_ShijiRD.Size = New System.Drawing.Size(64, 20)
        Me.cmbENS02_ShijiRD.TabIndex = 0
        Me.cmbENS02_ShijiRD.ValueMember2 = Nothing
        Me.cmbENS02_ShijiRD.ValueMember3 = Nothing
        Me.cmbENS02_ShijiRD.ValueMember4 = Nothing
        Me.cmbENS02_ShijiRD.ValueMember5 = Nothing
        '
        'txtENS02_ShijiDanseiKeisuu
        '
        Me.txtENS02_ShijiDanseiKeisuu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS02_ShijiDanseiKeisuu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtENS02_ShijiDanseiKeisuu.Location = New System.Drawing.Point(144, 43)
        Me.txtENS02_ShijiDanseiKeisuu.MaxLength = 6
        Me.txtENS02_ShijiDanseiKeisuu.Memo = Nothing
        Me.txtENS02_ShijiDanseiKeisuu.Name = "txtENS02_ShijiDanseiKeisuu"
        Me.txtENS02_ShijiDanseiKeisuu.Name2 = "支持線弾性係数"
        Me.txtENS02_ShijiDanseiKeisuu.Size = New System.Drawing.Size(44, 19)
        Me.txtENS02_ShijiDanseiKeisuu.StringList = Nothing
        Me.txtENS02_ShijiDanseiKeisuu.TabIndex = 2
        Me.txtENS02_ShijiDanseiKeisuu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENS02_TsukeTensionZoukaritsu
        '
        Me.txtENS02_TsukeTensionZoukaritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS02_TsukeTensionZoukaritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtENS02_TsukeTensionZoukaritsu.Location = New System.Drawing.Point(380, 91)
        Me.txtENS02_TsukeTensionZoukaritsu.MaxLength = 5
        Me.txtENS02_TsukeTensionZoukaritsu.Memo = Nothing
        Me.txtENS02_TsukeTensionZoukaritsu.Name = "txtENS02_TsukeTensionZoukaritsu"
        Me.txtENS02_TsukeTensionZoukaritsu.Name2 = "付け線張力増加率"
        Me.txtENS02_TsukeTensionZoukaritsu.Size = New System.Drawing.Size(44, 19)
        Me.txtENS02_TsukeTensionZoukaritsu.StringList = Nothing
        Me.txtENS02_TsukeTensionZoukaritsu.TabIndex = 7
        Me.txtENS02_TsukeTensionZoukaritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtENS02_ShijiTensionZoukaritsu
        '
        Me.txtENS02_ShijiTensionZoukaritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS02_ShijiTensionZoukaritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtENS02_ShijiTensionZoukaritsu.Location = New System.Drawing.Point(380, 43)
        Me.txtENS02_ShijiTensionZoukaritsu.MaxLength = 5
        Me.txtENS02_ShijiTensionZoukaritsu.Memo = Nothing
        Me.txtENS02_ShijiTensionZoukaritsu.Name = "txtENS02_ShijiTensionZoukaritsu"
        Me.txtENS02_ShijiTensionZoukaritsu.Name2 = "支持線張力増加率"
        Me.txtENS02_ShijiTensionZoukaritsu.Size = New System.Drawing.Size(44, 19)
        Me.txtENS02_ShijiTensionZoukaritsu.StringList = Nothing
        Me.txtENS02_ShijiTensionZoukaritsu.TabIndex = 3
        Me.txtENS02_ShijiTensionZoukaritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbENS02_RenketsuRopeRN
        '
        Me.cmbENS02_RenketsuRopeRN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS02_RenketsuRopeRN.FormattingEnabled = True
        Me.cmbENS02_RenketsuRopeRN.Items.AddRange(New Object() {"ロープ", "無　し"})
        Me.cmbENS02_RenketsuRopeRN.Location = New System.Drawing.Point(80, 115)
        Me.cmbENS02_RenketsuRopeRN.Memo = Nothing
        Me.cmbENS02_RenketsuRopeRN.Name = "cmbENS02_RenketsuRopeRN"
        Me.cmbENS02_RenketsuRopeRN.Name2 = Nothing
        Me.cmbENS02_RenketsuRopeRN.Size = New System.Drawing.Size(64, 20)
        Me.cmbENS02_RenketsuRopeRN.TabIndex = 8
        Me.cmbENS02_RenketsuRopeRN.ValueMember2 = Nothing
        Me.cmbENS02_RenketsuRopeRN.ValueMember3 = Nothing
        Me.cmbENS02_RenketsuRopeRN.ValueMember4 = Nothing
        Me.cmbENS02_RenketsuRopeRN.ValueMember5 = Nothing
        '
        'cmbENS02_RenketsuRope
        '
        Me.cmbENS02_RenketsuRope.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbENS02_RenketsuRope.FormattingEnabled = True
        Me.cmbENS02_RenketsuRope.Location = New System.Drawing.Point(144, 115)
        Me.cmbENS02_RenketsuRope.Memo = Nothing
        Me.cmbENS02_RenketsuRope.Name = "cmbENS02_RenketsuRope"
        Me.cmbENS02_RenketsuRope.Name2 = Nothing
        Me.cmbENS02_RenketsuRope.Size = New System.Drawing.Size(280, 20)
        Me.cmbENS02_RenketsuRope.TabIndex = 9
        Me.cmbENS02_RenketsuRope.ValueMember2 = Nothing
        Me.cmbENS02_RenketsuRope.ValueMember3 = Nothing
        Me.cmbENS02_RenketsuRope.ValueMember4 = Nothing
        Me.cmbENS02_RenketsuRope.ValueMember5 = Nothing
        '
        'txtENS02_TsukeIniTension
        '
        Me.txtENS02_TsukeIniTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtENS02_TsukeIniTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtENS02_TsukeIniTension.Location = New System.Drawing.Point(144, 91)
        Me.txtENS02_TsukeIniTension.MaxLength = 5
        Me.txtENS02_TsukeIniTension.Memo = Nothing
        Me.txtENS02_TsukeIniTension.Name = "txtENS02_TsukeIniTension"
        Me.txtENS02_TsukeIniTension.Name2 = "付け線初期張力"
        Me.txtENS02_TsukeIniTension.Size = New System.Drawing.Size(44, 19)
        Me.txtENS02_TsukeIniTension.StringList = Nothing
        Me.txtENS02_TsukeIniTension.TabIndex = 6
        Me.txtENS02_TsukeIniTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblENS02_ShijiDanseiKeisuuTani
        '
        Me.lblENS02_ShijiDanseiKeisuuTani.AutoSize = True
        Me.lblENS02_ShijiDanseiKeisuuTani.Location = New System.Drawing.Point(192, 46)
        Me.lblENS02_ShijiDanseiKeisuuTani.Name = "lblENS02_ShijiDanseiKeisuuTani"
        Me.lblENS02_ShijiDanseiKeisuuTani.Size = New System.Drawing.Size(95, 12)
        Me.lblENS02_ShijiDanseiKeisuuTani.TabIndex = 2
        Me.lblENS02_ShijiDanseiKeisuuTani.Text = "× 10³[kgf/mm²]"
        '
        'lblENS02_TsukeIniTensionTani
        '
        Me.lblENS02_TsukeIniTensionTani.AutoSize = True
        Me.lblENS02_TsukeIniTensionTani.Location = New System.Drawing.Point(192, 94)
        Me.lblENS02_TsukeIniTensionTani.Name = "lblENS02_TsukeIniTensionTani"
        Me.lblENS02_TsukeIniTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblENS02_TsukeIniTensionTani.TabIndex = 2
        Me.lblENS02_TsukeIniTensionTani.Text = "[kgf]"
        '
        'tabKaisyuu
        '
        Me.tabKaisyuu.BackColor = System.Drawing.SystemColors.Control
        Me.tabKaisyuu.Controls.Add(Me.gpbTKS03)
        Me.tabKaisyuu.Controls.Add(Me.gpbTKS02)
        Me.tabKaisyuu.Location = New System.Drawing.Point(4, 29)
        Me.tabKaisyuu.Name = "tabKaisyuu"
        Me.tabKaisyuu.Padding = New System.Windows.Forms.Padding(3)
        Me.tabKaisyuu.Size = New System.Drawing.Size(448, 375)
        Me.tabKaisyuu.TabIndex = 2
        Me.tabKaisyuu.Text = "■ 吊 金 車 回 収 時"
        '
        'gpbTKS03
        '
        Me.gpbTKS03.Controls.Add(Me.cmbTKS03_KaisyuuHoukou)
        Me.gpbTKS03.Controls.Add(Me.txtTKS03_SGWind)
        Me.gpbTKS03.Controls.Add(Me.txtTKS03_MaxShijiTenTension)
        Me.gpbTKS03.Controls.Add(Me.txtTKS03_ShijikiWeight)
        Me.gpbTKS03.Controls.Add(Me.txtTKS03_TsuriSpace)
        Me.gpbTKS03.Controls.Add(Me.txtTKS03_TsuriDanmenseki)
        Me.gpbTKS03.Controls.Add(Me.txtTKS03_TsuriWeight)
        Me.gpbTKS03.Controls.Add(Label40)
        Me.gpbTKS03.Controls.Add(Label41)
        Me.gpbTKS03.Controls.Add(Label42)
        Me.gpbTKS03.Controls.Add(Label43)
        Me.gpbTKS03.Controls.Add(Me.lblTKS03_MaxShijiTenTensionTani)
        Me.gpbTKS03.Controls.Add(Label45)
        Me.gpbTKS03.Controls.Add(Label46)
        Me.gpbTKS03.Controls.Add(Label47)
        Me.gpbTKS03.Controls.Add(Me.txtTKS03_SyuutanWeightOther)
        Me.gpbTKS03.Controls.Add(Me.txtTKS03_SyuutanWeight)
        Me.gpbTKS03.Controls.Add(Label48)
        Me.gpbTKS03.Controls.Add(Label49)
        Me.gpbTKS03.Location = New System.Drawing.Point(8, 184)
        Me.gpbTKS03.Name = "gpbTKS03"
        Me.gpbTKS03.Size = New System.Drawing.Size(432, 184)
        Me.gpbTKS03.TabIndex = 1
        Me.gpbTKS03.TabStop = False
        Me.gpbTKS03.Text = "設計条件3"
        '
        'cmbTKS03_KaisyuuHoukou
        '
        Me.cmbTKS03_KaisyuuHoukou.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTKS03_KaisyuuHoukou.FormattingEnabled = True
        Me.cmbTKS03_KaisyuuHoukou.Items.AddRange(New Object() {"(D) ―――> (E)", "(D) <――― (E)"})
        Me.cmbTKS03_KaisyuuHoukou.Location = New System.Drawing.Point(106, 154)
        Me.cmbTKS03_KaisyuuHoukou.Memo = Nothing
        Me.cmbTKS03_KaisyuuHoukou.Name = "cmbTKS03_KaisyuuHoukou"
        Me.cmbTKS03_KaisyuuHoukou.Name2 = Nothing
        Me.cmbTKS03_KaisyuuHoukou.Size = New System.Drawing.Size(120, 20)
        Me.cmbTKS03_KaisyuuHoukou.TabIndex = 8
        Me.cmbTKS03_KaisyuuHoukou.ValueMember2 = Nothing
        Me.cmbTKS03_KaisyuuHoukou.ValueMember3 = Nothing
        Me.cmbTKS03_KaisyuuHoukou.ValueMember4 = Nothing
        Me.cmbTKS03_KaisyuuHoukou.ValueMember5 = Nothing
        '
        'txtTKS03_SGWind
        '
        Me.txtTKS03_SGWind.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS03_SGWind.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtTKS03_SGWind.Location = New System.Drawing.Point(335, 126)
        Me.txtTKS03_SGWind.MaxLength = 2
        Me.txtTKS03_SGWind.Memo = Nothing
        Me.txtTKS03_SGWind.Name = "txtTKS03_SGWind"
        Me.txtTKS03_SGWind.Name2 = "作業時検討風速"
        Me.txtTKS03_SGWind.Size = New System.Drawing.Size(40, 19)
        Me.txtTKS03_SGWind.StringList = Nothing
        Me.txtTKS03_SGWind.TabIndex = 7
        Me.txtTKS03_SGWind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTKS03_MaxShijiTenTension
        '
        Me.txtTKS03_MaxShijiTenTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS03_MaxShijiTenTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS03_MaxShijiTenTension.Location = New System.Drawing.Point(106, 126)
        Me.txtTKS03_MaxShijiTenTension.MaxLength = 6
        Me.txtTKS03_MaxShijiTenTension.Memo = Nothing
        Me.txtTKS03_MaxShijiTenTension.Name = "txtTKS03_MaxShijiTenTension"
        Me.txtTKS03_MaxShijiTenTension.Name2 = "最大支持点張力"
        Me.txtTKS03_MaxShijiTenTension.Size = New System.Drawing.Size(40, 19)
        Me.txtTKS03_MaxShijiTenTension.StringList = Nothing
        Me.txtTKS03_MaxShijiTenTension.TabIndex = 6
        Me.txtTKS03_MaxShijiTenTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTKS03_ShijikiWeight
        '
        Me.txtTKS03_ShijikiWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS03_ShijikiWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS03_ShijikiWeight.Location = New System.Drawing.Point(335, 99)
        Me.txtTKS03_ShijikiWeight.MaxLength = 6
        Me.txtTKS03_ShijikiWeight.Memo = Nothing
        Me.txtTKS03_ShijikiWeight.Name = "txtTKS03_ShijikiWeight"
        Me.txtTKS03_ShijikiWeight.Name2 = "支持器(金車)重量"
        Me.txtTKS03_ShijikiWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtTKS03_ShijikiWeight.StringList = Nothing
        Me.txtTKS03_ShijikiWeight.TabIndex = 5
        Me.txtTKS03_ShijikiWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTKS03_TsuriSpace
        '
        Me.txtTKS03_TsuriSpace.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS03_TsuriSpace.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtTKS03_TsuriSpace.Location = New System.Drawing.Point(106, 99)
        Me.txtTKS03_TsuriSpace.MaxLength = 2
        Me.txtTKS03_TsuriSpace.Memo = Nothing
        Me.txtTKS03_TsuriSpace.Name = "txtTKS03_TsuriSpace"
        Me.txtTKS03_TsuriSpace.Name2 = "吊金車間隔"
        Me.txtTKS03_TsuriSpace.Size = New System.Drawing.Size(40, 19)
        Me.txtTKS03_TsuriSpace.StringList = Nothing
        Me.txtTKS03_TsuriSpace.TabIndex = 4
        Me.txtTKS03_TsuriSpace.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTKS03_TsuriDanmenseki
        '
        Me.txtTKS03_TsuriDanmenseki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS03_TsuriDanmenseki.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS03_TsuriDanmenseki.Location = New System.Drawing.Point(335, 72)
        Me.txtTKS03_TsuriDanmenseki.MaxLength = 4
        Me.txtTKS03_TsuriDanmenseki.Memo = Nothing
        Me.txtTKS03_TsuriDanmenseki.Name = "txtTKS03_TsuriDanmenseki"
        Me.txtTKS03_TsuriDanmenseki.Name2 = "吊金車断面積"
        Me.txtTKS03_TsuriDanmenseki.Size = New System.Drawing.Size(40, 19)
        Me.txtTKS03_TsuriDanmenseki.StringList = Nothing
        Me.txtTKS03_TsuriDanmenseki.TabIndex = 3
        Me.txtTKS03_TsuriDanmenseki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTKS03_TsuriWeight
        '
        Me.txtTKS03_TsuriWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS03_TsuriWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS03_TsuriWeight.Location = New System.Drawing.Point(106, 72)
        Me.txtTKS03_TsuriWeight.MaxLength = 5
        Me.txtTKS03_TsuriWeight.Memo = Nothing
        Me.txtTKS03_TsuriWeight.Name = "txtTKS03_TsuriWeight"
        Me.txtTKS03_TsuriWeight.Name2 = "吊金車重量"
        Me.txtTKS03_TsuriWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtTKS03_TsuriWeight.StringList = Nothing
        Me.txtTKS03_TsuriWeight.TabIndex = 2
        Me.txtTKS03_TsuriWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTKS03_MaxShijiTenTensionTani
        '
        Me.lblTKS03_MaxShijiTenTensionTani.AutoSize = True
        Me.lblTKS03_MaxShijiTenTensionTani.Location = New System.Drawing.Point(146, 129)
        Me.lblTKS03_MaxShijiTenTensionTani.Name = "lblTKS03_MaxShijiTenTensionTani"
        Me.lblTKS03_MaxShijiTenTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblTKS03_MaxShijiTenTensionTani.TabIndex = 2
        Me.lblTKS03_MaxShijiTenTensionTani.Text = "[kgf]"
        '
        'txtTKS03_SyuutanWeightOther
        '
        Me.txtTKS03_SyuutanWeightOther.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS03_SyuutanWeightOther.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtTKS03_SyuutanWeightOther.Location = New System.Drawing.Point(228, 45)
        Me.txtTKS03_SyuutanWeightOther.MaxLength = 2
        Me.txtTKS03_SyuutanWeightOther.Memo = Nothing
        Me.txtTKS03_SyuutanWeightOther.Name = "txtTKS03_SyuutanWeightOther"
        Me.txtTKS03_SyuutanWeightOther.Name2 = "終端の重量(その他)"
        Me.txtTKS03_SyuutanWeightOther.Size = New System.Drawing.Size(40, 19)
        Me.txtTKS03_SyuutanWeightOther.StringList = Nothing
        Me.txtTKS03_SyuutanWeightOther.TabIndex = 1
        Me.txtTKS03_SyuutanWeightOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTKS03_SyuutanWeight
        '
        Me.txtTKS03_SyuutanWeight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS03_SyuutanWeight.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.CharCount_Function
        Me.txtTKS03_SyuutanWeight.Location = New System.Drawing.Point(228, 16)
        Me.txtTKS03_SyuutanWeight.MaxLength = 2
        Me.txtTKS03_SyuutanWeight.Memo = Nothing
        Me.txtTKS03_SyuutanWeight.Name = "txtTKS03_SyuutanWeight"
        Me.txtTKS03_SyuutanWeight.Name2 = "終端の重量(端末ブレーキ、ヨーク等)"
        Me.txtTKS03_SyuutanWeight.Size = New System.Drawing.Size(40, 19)
        Me.txtTKS03_SyuutanWeight.StringList = Nothing
        Me.txtTKS03_SyuutanWeight.TabIndex = 0
        Me.txtTKS03_SyuutanWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbTKS02
        '
        Me.gpbTKS02.Controls.Add(Me.lblTKS02_RenketsuRopeIniTensionTani)
        Me.gpbTKS02.Controls.Add(Me.cmbTKS02_HuzokuRDN)
        Me.gpbTKS02.Controls.Add(Me.cmbTKS02_Huzoku)
        Me.gpbTKS02.Controls.Add(Me.txtTKS02_RenketsuRopeTensionZoukaritsu)
        Me.gpbTKS02.Controls.Add(Me.cmbTKS02_Shiji)
        Me.gpbTKS02.Controls.Add(Me.txtTKS02_RenketsuRopeIniTension)
        Me.gpbTKS02.Controls.Add(Me.cmbTKS02_ShijiRD)
        Me.gpbTKS02.Controls.Add(Label50)
        Me.gpbTKS02.Controls.Add(Me.txtTKS02_ShijiDanseiKeisuu)
        Me.gpbTKS02.Controls.Add(Label51)
        Me.gpbTKS02.Controls.Add(Me.txtTKS02_HuzokuTensionZoukaritsu)
        Me.gpbTKS02.Controls.Add(Me.txtTKS02_ShijiTensionZoukaritsu)
        Me.gpbTKS02.Controls.Add(Me.cmbTKS02_RenketsuRope)
        Me.gpbTKS02.Controls.Add(Label52)
        Me.gpbTKS02.Controls.Add(Me.txtTKS02_HuzokuIniTension)
        Me.gpbTKS02.Controls.Add(Label53)
        Me.gpbTKS02.Controls.Add(Label54)
        Me.gpbTKS02.Controls.Add(Me.lblTKS02_ShijiDanseiKeisuuTani)
        Me.gpbTKS02.Controls.Add(Label55)
        Me.gpbTKS02.Controls.Add(Label63)
        Me.gpbTKS02.Controls.Add(Label64)
        Me.gpbTKS02.Controls.Add(Me.lblTKS02_HuzokuIniTensionTani)
        Me.gpbTKS02.Controls.Add(Label65)
        Me.gpbTKS02.Location = New System.Drawing.Point(8, 8)
        Me.gpbTKS02.Name = "gpbTKS02"
        Me.gpbTKS02.Size = New System.Drawing.Size(432, 168)
        Me.gpbTKS02.TabIndex = 0
        Me.gpbTKS02.TabStop = False
        Me.gpbTKS02.Text = "設計条件2"
        '
        'lblTKS02_RenketsuRopeIniTensionTani
        '
        Me.lblTKS02_RenketsuRopeIniTensionTani.AutoSize = True
        Me.lblTKS02_RenketsuRopeIniTensionTani.Location = New System.Drawing.Point(192, 142)
        Me.lblTKS02_RenketsuRopeIniTensionTani.Name = "lblTKS02_RenketsuRopeIniTensionTani"
        Me.lblTKS02_RenketsuRopeIniTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblTKS02_RenketsuRopeIniTensionTani.TabIndex = 45
        Me.lblTKS02_RenketsuRopeIniTensionTani.Text = "[kgf]"
        '
        'cmbTKS02_HuzokuRDN
        '
        Me.cmbTKS02_HuzokuRDN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTKS02_HuzokuRDN.FormattingEnabled = True
        Me.cmbTKS02_HuzokuRDN.Items.AddRange(New Object() {"ロープ", "電力線", "無　し"})
        Me.cmbTKS02_HuzokuRDN.Location = New System.Drawing.Point(80, 67)
        Me.cmbTKS02_HuzokuRDN.Memo = Nothing
        Me.cmbTKS02_HuzokuRDN.Name = "cmbTKS02_HuzokuRDN"
        Me.cmbTKS02_HuzokuRDN.Name2 = Nothing
        Me.cmbTKS02_HuzokuRDN.Size = New System.Drawing.Size(64, 20)
        Me.cmbTKS02_HuzokuRDN.TabIndex = 4
        Me.cmbTKS02_HuzokuRDN.ValueMember2 = Nothing
        Me.cmbTKS02_HuzokuRDN.ValueMember3 = Nothing
        Me.cmbTKS02_HuzokuRDN.ValueMember4 = Nothing
        Me.cmbTKS02_HuzokuRDN.ValueMember5 = Nothing
        '
        'cmbTKS02_Huzoku
        '
        Me.cmbTKS02_Huzoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTKS02_Huzoku.FormattingEnabled = True
        Me.cmbTKS02_Huzoku.Location = New System.Drawing.Point(144, 67)
        Me.cmbTKS02_Huzoku.Memo = Nothing
        Me.cmbTKS02_Huzoku.Name = "cmbTKS02_Huzoku"
        Me.cmbTKS02_Huzoku.Name2 = Nothing
        Me.cmbTKS02_Huzoku.Size = New System.Drawing.Size(280, 20)
        Me.cmbTKS02_Huzoku.TabIndex = 5
        Me.cmbTKS02_Huzoku.ValueMember2 = Nothing
        Me.cmbTKS02_Huzoku.ValueMember3 = Nothing
        Me.cmbTKS02_Huzoku.ValueMember4 = Nothing
        Me.cmbTKS02_Huzoku.ValueMember5 = Nothing
        '
        'txtTKS02_RenketsuRopeTensionZoukaritsu
        '
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.Location = New System.Drawing.Point(380, 139)
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.MaxLength = 5
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.Memo = Nothing
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.Name = "txtTKS02_RenketsuRopeTensionZoukaritsu"
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.Name2 = "連結ロープ張力増加率"
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.Size = New System.Drawing.Size(44, 19)
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.StringList = Nothing
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.TabIndex = 10
        Me.txtTKS02_RenketsuRopeTensionZoukaritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbTKS02_Shiji
        '
        Me.cmbTKS02_Shiji.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTKS02_Shiji.FormattingEnabled = True
        Me.cmbTKS02_Shiji.Location = New System.Drawing.Point(144, 19)
        Me.cmbTKS02_Shiji.Memo = Nothing
        Me.cmbTKS02_Shiji.Name = "cmbTKS02_Shiji"
        Me.cmbTKS02_Shiji.Name2 = Nothing
        Me.cmbTKS02_Shiji.Size = New System.Drawing.Size(280, 20)
        Me.cmbTKS02_Shiji.TabIndex = 1
        Me.cmbTKS02_Shiji.ValueMember2 = Nothing
        Me.cmbTKS02_Shiji.ValueMember3 = Nothing
        Me.cmbTKS02_Shiji.ValueMember4 = Nothing
        Me.cmbTKS02_Shiji.ValueMember5 = Nothing
        '
        'txtTKS02_RenketsuRopeIniTension
        '
        Me.txtTKS02_RenketsuRopeIniTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS02_RenketsuRopeIniTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS02_RenketsuRopeIniTension.Location = New System.Drawing.Point(144, 139)
        Me.txtTKS02_RenketsuRopeIniTension.MaxLength = 5
        Me.txtTKS02_RenketsuRopeIniTension.Memo = Nothing
        Me.txtTKS02_RenketsuRopeIniTension.Name = "txtTKS02_RenketsuRopeIniTension"
        Me.txtTKS02_RenketsuRopeIniTension.Name2 = "連結ロープ初期張力"
        Me.txtTKS02_RenketsuRopeIniTension.Size = New System.Drawing.Size(44, 19)
        Me.txtTKS02_RenketsuRopeIniTension.StringList = Nothing
        Me.txtTKS02_RenketsuRopeIniTension.TabIndex = 9
        Me.txtTKS02_RenketsuRopeIniTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbTKS02_ShijiRD
        '
        Me.cmbTKS02_ShijiRD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTKS02_ShijiRD.FormattingEnabled = True
        Me.cmbTKS02_ShijiRD.Items.AddRange(New Object() {"ロープ", "電力線"})
        Me.cmbTKS02_ShijiRD.Location = New System.Drawing.Point(80, 19)
        Me.cmbTKS02_ShijiRD.Memo = Nothing
        Me.cmbTKS02_ShijiRD.Name = "cmbTKS02_ShijiRD"
        Me.cmbTKS02_ShijiRD.Name2 = Nothing
        Me.cmbTKS02_ShijiRD.Size = New System.Drawing.Size(64, 20)
        Me.cmbTKS02_ShijiRD.TabIndex = 0
        Me.cmbTKS02_ShijiRD.ValueMember2 = Nothing
        Me.cmbTKS02_ShijiRD.ValueMember3 = Nothing
        Me.cmbTKS02_ShijiRD.ValueMember4 = Nothing
        Me.cmbTKS02_ShijiRD.ValueMember5 = Nothing
        '
        'txtTKS02_ShijiDanseiKeisuu
        '
        Me.txtTKS02_ShijiDanseiKeisuu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS02_ShijiDanseiKeisuu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS02_ShijiDanseiKeisuu.Location = New System.Drawing.Point(144, 43)
        Me.txtTKS02_ShijiDanseiKeisuu.MaxLength = 6
        Me.txtTKS02_ShijiDanseiKeisuu.Memo = Nothing
        Me.txtTKS02_ShijiDanseiKeisuu.Name = "txtTKS02_ShijiDanseiKeisuu"
        Me.txtTKS02_ShijiDanseiKeisuu.Name2 = "支持線弾性係数"
        Me.txtTKS02_ShijiDanseiKeisuu.Size = New System.Drawing.Size(44, 19)
        Me.txtTKS02_ShijiDanseiKeisuu.StringList = Nothing
        Me.txtTKS02_ShijiDanseiKeisuu.TabIndex = 2
        Me.txtTKS02_ShijiDanseiKeisuu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTKS02_HuzokuTensionZoukaritsu
        '
        Me.txtTKS02_HuzokuTensionZoukaritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS02_HuzokuTensionZoukaritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS02_HuzokuTensionZoukaritsu.Location = New System.Drawing.Point(380, 91)
        Me.txtTKS02_HuzokuTensionZoukaritsu.MaxLength = 5
        Me.txtTKS02_HuzokuTensionZoukaritsu.Memo = Nothing
        Me.txtTKS02_HuzokuTensionZoukaritsu.Name = "txtTKS02_HuzokuTensionZoukaritsu"
        Me.txtTKS02_HuzokuTensionZoukaritsu.Name2 = "付属線張力増加率"
        Me.txtTKS02_HuzokuTensionZoukaritsu.Size = New System.Drawing.Size(44, 19)
        Me.txtTKS02_HuzokuTensionZoukaritsu.StringList = Nothing
        Me.txtTKS02_HuzokuTensionZoukaritsu.TabIndex = 7
        Me.txtTKS02_HuzokuTensionZoukaritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTKS02_ShijiTensionZoukaritsu
        '
        Me.txtTKS02_ShijiTensionZoukaritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS02_ShijiTensionZoukaritsu.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS02_ShijiTensionZoukaritsu.Location = New System.Drawing.Point(380, 43)
        Me.txtTKS02_ShijiTensionZoukaritsu.MaxLength = 5
        Me.txtTKS02_ShijiTensionZoukaritsu.Memo = Nothing
        Me.txtTKS02_ShijiTensionZoukaritsu.Name = "txtTKS02_ShijiTensionZoukaritsu"
        Me.txtTKS02_ShijiTensionZoukaritsu.Name2 = "支持線張力増加率"
        Me.txtTKS02_ShijiTensionZoukaritsu.Size = New System.Drawing.Size(44, 19)
        Me.txtTKS02_ShijiTensionZoukaritsu.StringList = Nothing
        Me.txtTKS02_ShijiTensionZoukaritsu.TabIndex = 3
        Me.txtTKS02_ShijiTensionZoukaritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbTKS02_RenketsuRope
        '
        Me.cmbTKS02_RenketsuRope.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTKS02_RenketsuRope.FormattingEnabled = True
        Me.cmbTKS02_RenketsuRope.Location = New System.Drawing.Point(80, 115)
        Me.cmbTKS02_RenketsuRope.Memo = Nothing
        Me.cmbTKS02_RenketsuRope.Name = "cmbTKS02_RenketsuRope"
        Me.cmbTKS02_RenketsuRope.Name2 = Nothing
        Me.cmbTKS02_RenketsuRope.Size = New System.Drawing.Size(344, 20)
        Me.cmbTKS02_RenketsuRope.TabIndex = 8
        Me.cmbTKS02_RenketsuRope.ValueMember2 = Nothing
        Me.cmbTKS02_RenketsuRope.ValueMember3 = Nothing
        Me.cmbTKS02_RenketsuRope.ValueMember4 = Nothing
        Me.cmbTKS02_RenketsuRope.ValueMember5 = Nothing
        '
        'txtTKS02_HuzokuIniTension
        '
        Me.txtTKS02_HuzokuIniTension.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTKS02_HuzokuIniTension.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Numeric
        Me.txtTKS02_HuzokuIniTension.Location = New System.Drawing.Point(144, 91)
        Me.txtTKS02_HuzokuIniTension.MaxLength = 5
        Me.txtTKS02_HuzokuIniTension.Memo = Nothing
        Me.txtTKS02_HuzokuIniTension.Name = "txtTKS02_HuzokuIniTension"
        Me.txtTKS02_HuzokuIniTension.Name2 = "付属線初期張力"
        Me.txtTKS02_HuzokuIniTension.Size = New System.Drawing.Size(44, 19)
        Me.txtTKS02_HuzokuIniTension.StringList = Nothing
        Me.txtTKS02_HuzokuIniTension.TabIndex = 6
        Me.txtTKS02_HuzokuIniTension.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTKS02_ShijiDanseiKeisuuTani
        '
        Me.lblTKS02_ShijiDanseiKeisuuTani.AutoSize = True
        Me.lblTKS02_ShijiDanseiKeisuuTani.Location = New System.Drawing.Point(192, 46)
        Me.lblTKS02_ShijiDanseiKeisuuTani.Name = "lblTKS02_ShijiDanseiKeisuuTani"
        Me.lblTKS02_ShijiDanseiKeisuuTani.Size = New System.Drawing.Size(95, 12)
        Me.lblTKS02_ShijiDanseiKeisuuTani.TabIndex = 34
        Me.lblTKS02_ShijiDanseiKeisuuTani.Text = "× 10³[kgf/mm²]"
        '
        'lblTKS02_HuzokuIniTensionTani
        '
        Me.lblTKS02_HuzokuIniTensionTani.AutoSize = True
        Me.lblTKS02_HuzokuIniTensionTani.Location = New System.Drawing.Point(192, 94)
        Me.lblTKS02_HuzokuIniTensionTani.Name = "lblTKS02_HuzokuIniTensionTani"
        Me.lblTKS02_HuzokuIniTensionTani.Size = New System.Drawing.Size(35, 12)
        Me.lblTKS02_HuzokuIniTensionTani.TabIndex = 37
        Me.lblTKS02_HuzokuIniTensionTani.Text = "[kgf]"
        '
        'gpbJyoutaiSettei
        '
        Me.gpbJyoutaiSettei.Controls.Add(Me.btnSankouzu01)
        Me.gpbJyoutaiSettei.Controls.Add(Me.tclJyoutaiSettei)
        Me.gpbJyoutaiSettei.Location = New System.Drawing.Point(512, 176)
        Me.gpbJyoutaiSettei.Name = "gpbJyoutaiSettei"
        Me.gpbJyoutaiSettei.Size = New System.Drawing.Size(472, 432)
        Me.gpbJyoutaiSettei.TabIndex = 2
        Me.gpbJyoutaiSettei.TabStop = False
        Me.gpbJyoutaiSettei.Text = "状態設定"
        '
        'btnSankouzu01
        '
        Me.btnSankouzu01.Location = New System.Drawing.Point(412, 20)
        Me.btnSankouzu01.Name = "btnSankouzu01"
        Me.btnSankouzu01.Size = New System.Drawing.Size(51, 23)
        Me.btnSankouzu01.TabIndex = 2
        Me.btnSankouzu01.Text = "参考図"
        Me.btnSankouzu01.UseVisualStyleBackColor = True
        '
        'gpbFile
        '
        Me.gpbFile.Controls.Add(Me.btnFileSave)
        Me.gpbFile.Controls.Add(Me.btnFileOpen)
        Me.gpbFile.Location = New System.Drawing.Point(512, 616)
        Me.gpbFile.Name = "gpbFile"
        Me.gpbFile.Size = New System.Drawing.Size(192, 40)
        Me.gpbFile.TabIndex = 4
        Me.gpbFile.TabStop = False
        Me.gpbFile.Text = "ファイル"
        '
        'btnFileSave
        '
        Me.btnFileSave.Location = New System.Drawing.Point(16, 13)
        Me.btnFileSave.Name = "btnFileSave"
        Me.btnFileSave.Size = New System.Drawing.Size(75, 23)
        Me.btnFileSave.TabIndex = 0
        Me.btnFileSave.Text = "保　存"
        Me.btnFileSave.UseVisualStyleBackColor = True
        '
        'btnFileOpen
        '
        Me.btnFileOpen.Location = New System.Drawing.Point(104, 13)
        Me.btnFileOpen.Name = "btnFileOpen"
        Me.btnFileOpen.Size = New System.Drawing.Size(75, 23)
        Me.btnFileOpen.TabIndex = 1
        Me.btnFileOpen.Text = "開　く"
        Me.btnFileOpen.UseVisualStyleBackColor = True
        '
        'gpb01
        '
        Me.gpb01.Controls.Add(Me.btnCalc)
        Me.gpb01.Controls.Add(Me.btnGoBackMainMenu)
        Me.gpb01.Location = New System.Drawing.Point(712, 616)
        Me.gpb01.Name = "gpb01"
        Me.gpb01.Size = New System.Drawing.Size(272, 40)
        Me.gpb01.TabIndex = 3
        Me.gpb01.TabStop = False
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(144, 13)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(115, 23)
        Me.btnCalc.TabIndex = 0
        Me.btnCalc.Text = "初 期 計 算"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnGoBackMainMenu
        '
        Me.btnGoBackMainMenu.Location = New System.Drawing.Point(16, 13)
        Me.btnGoBackMainMenu.Name = "btnGoBackMainMenu"
        Me.btnGoBackMainMenu.Size = New System.Drawing.Size(115, 23)
        Me.btnGoBackMainMenu.TabIndex = 1
        Me.btnGoBackMainMenu.Text = "メインメニューへ"
        Me.btnGoBackMainMenu.UseVisualStyleBackColor = True
        '
        'FrmRMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.gpbFile)
        Me.Controls.Add(Me.gpb01)
        Me.Controls.Add(Me.gpbJyoutaiSettei)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbLineName)
        Me.Controls.Add(Me.gpbS01)
        Me.Controls.Add(Me.gpbTani)
        Me.Controls.Add(Me.msp)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmRMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "吊金車による延線施工設計計算・連続径間"
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpbTani.ResumeLayout(False)
        Me.gpbTani.PerformLayout()
        Me.gpbS01.ResumeLayout(False)
        Me.gpbS01.PerformLayout()
        CType(Me.dgvS01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLineName.ResumeLayout(False)
        Me.gpbLineName.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        Me.tclJyoutaiSettei.ResumeLayout(False)
        Me.tabTenkai.ResumeLayout(False)
        Me.gpbTTS03.ResumeLayout(False)
        Me.gpbTTS03.PerformLayout()
        Me.gpbTTS02.ResumeLayout(False)
        Me.gpbTTS02.PerformLayout()
        Me.tabEnsen.ResumeLayout(False)
        Me.gpbENS03.ResumeLayout(False)
        Me.gpbENS03.PerformLayout()
        Me.gpbENS02.ResumeLayout(False)
        Me.gpbENS02.PerformLayout()
        Me.tabKaisyuu.ResumeLayout(False)
        Me.gpbTKS03.ResumeLayout(False)
        Me.gpbTKS03.PerformLayout()
        Me.gpbTKS02.ResumeLayout(False)
        Me.gpbTKS02.PerformLayout()
        Me.gpbJyoutaiSettei.ResumeLayout(False)
        Me.gpbFile.ResumeLayout(False)
        Me.gpb01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
