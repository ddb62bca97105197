<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTSub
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
        Me.gpbSyokiResult = New System.Windows.Forms.GroupBox
        Me.lblSfDash = New System.Windows.Forms.Label
        Me.lblSf = New System.Windows.Forms.Label
        Me.lblQk = New System.Windows.Forms.Label
        Me.lblQs = New System.Windows.Forms.Label
        Me.lblF1 = New System.Windows.Forms.Label
        Me.lblDelta = New System.Windows.Forms.Label
        Me.lblSfResult = New System.Windows.Forms.Label
        Me.lblSfTitle = New System.Windows.Forms.Label
        Me.lblSfDashTitle = New System.Windows.Forms.Label
        Me.gpbPre = New System.Windows.Forms.GroupBox
        Me.btnGoBackToMainMenu = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnPre = New System.Windows.Forms.Button
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtHelp = New System.Windows.Forms.RichTextBox
        Me.gpbPrint = New System.Windows.Forms.GroupBox
        Me.rdoPrintSI = New System.Windows.Forms.RadioButton
        Me.rdoPrintCGS = New System.Windows.Forms.RadioButton
        Me.btnPrint = New System.Windows.Forms.Button
        Me.gpbChidoTyouryokuResult = New System.Windows.Forms.GroupBox
        Me.btnReSetting = New System.Windows.Forms.Button
        Me.btnCalc = New System.Windows.Forms.Button
        Me.pnlChidoTyouryokuResult = New System.Windows.Forms.Panel
        Me.lblTDash = New System.Windows.Forms.Label
        Me.lblTDashTani = New System.Windows.Forms.Label
        Me.lblTTani = New System.Windows.Forms.Label
        Me.lblT = New System.Windows.Forms.Label
        Me.lblLDash = New System.Windows.Forms.Label
        Me.lblDDash = New System.Windows.Forms.Label
        Me.lblD = New System.Windows.Forms.Label
        Me.lblLmax = New System.Windows.Forms.Label
        Me.lblDmax = New System.Windows.Forms.Label
        Me.txtSpan = New Gslsn08.Win.Forms.TextBox_Cust
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.gpbSyokiResult.SuspendLayout()
        Me.gpbPre.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.gpbPrint.SuspendLayout()
        Me.gpbChidoTyouryokuResult.SuspendLayout()
        Me.pnlChidoTyouryokuResult.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(16, 96)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(155, 12)
        Label4.TabIndex = 0
        Label4.Text = "作業状態負荷係数     qk ="
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(16, 72)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(155, 12)
        Label3.TabIndex = 0
        Label3.Text = "最大荷重時負荷係数   qs ="
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(16, 48)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(155, 12)
        Label2.TabIndex = 0
        Label2.Text = "単位断面積当たり張力 f1 ="
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(16, 24)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(155, 12)
        Label1.TabIndex = 0
        Label1.Text = "単位断面積当たり重量 δ ="
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(16, 32)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(125, 12)
        Label5.TabIndex = 0
        Label5.Text = "径間長(S)：　　　[m]"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(48, 168)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(167, 12)
        Label12.TabIndex = 0
        Label12.Text = "作業時横振れ巾　　　  L'  ="
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(48, 144)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(167, 12)
        Label11.TabIndex = 0
        Label11.Text = "作 業 時 張 力　　　  T'  ="
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(48, 120)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(167, 12)
        Label10.TabIndex = 0
        Label10.Text = "無 負 荷 時 張 力 　  T   ="
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(48, 96)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(167, 12)
        Label9.TabIndex = 0
        Label9.Text = "作 業 時 弛 度　　　  d'  ="
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(48, 72)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(167, 12)
        Label8.TabIndex = 0
        Label8.Text = "無 負 荷 時 弛 度 　  d   ="
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(48, 48)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(167, 12)
        Label7.TabIndex = 0
        Label7.Text = "最大負荷時横振れ巾　 Lmax ="
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(48, 24)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(167, 12)
        Label6.TabIndex = 0
        Label6.Text = "最大負荷時弛度　　　 Dmax ="
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(280, 24)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(35, 12)
        Label13.TabIndex = 1
        Label13.Text = "[ m ]"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(280, 48)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(35, 12)
        Label14.TabIndex = 1
        Label14.Text = "[ m ]"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(280, 72)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(35, 12)
        Label15.TabIndex = 1
        Label15.Text = "[ m ]"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(280, 96)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(35, 12)
        Label16.TabIndex = 1
        Label16.Text = "[ m ]"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(280, 168)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(35, 12)
        Label19.TabIndex = 1
        Label19.Text = "[ m ]"
        '
        'gpbSyokiResult
        '
        Me.gpbSyokiResult.Controls.Add(Me.lblSfDash)
        Me.gpbSyokiResult.Controls.Add(Me.lblSf)
        Me.gpbSyokiResult.Controls.Add(Me.lblQk)
        Me.gpbSyokiResult.Controls.Add(Me.lblQs)
        Me.gpbSyokiResult.Controls.Add(Me.lblF1)
        Me.gpbSyokiResult.Controls.Add(Me.lblDelta)
        Me.gpbSyokiResult.Controls.Add(Me.lblSfResult)
        Me.gpbSyokiResult.Controls.Add(Me.lblSfTitle)
        Me.gpbSyokiResult.Controls.Add(Me.lblSfDashTitle)
        Me.gpbSyokiResult.Controls.Add(Label4)
        Me.gpbSyokiResult.Controls.Add(Label3)
        Me.gpbSyokiResult.Controls.Add(Label2)
        Me.gpbSyokiResult.Controls.Add(Label1)
        Me.gpbSyokiResult.Location = New System.Drawing.Point(8, 8)
        Me.gpbSyokiResult.Name = "gpbSyokiResult"
        Me.gpbSyokiResult.Size = New System.Drawing.Size(664, 120)
        Me.gpbSyokiResult.TabIndex = 0
        Me.gpbSyokiResult.TabStop = False
        Me.gpbSyokiResult.Text = "初期計算結果"
        '
        'lblSfDash
        '
        Me.lblSfDash.AutoSize = True
        Me.lblSfDash.Location = New System.Drawing.Point(520, 48)
        Me.lblSfDash.Name = "lblSfDash"
        Me.lblSfDash.Size = New System.Drawing.Size(29, 12)
        Me.lblSfDash.TabIndex = 2
        Me.lblSfDash.Text = "@.@@"
        '
        'lblSf
        '
        Me.lblSf.AutoSize = True
        Me.lblSf.Location = New System.Drawing.Point(520, 24)
        Me.lblSf.Name = "lblSf"
        Me.lblSf.Size = New System.Drawing.Size(23, 12)
        Me.lblSf.TabIndex = 2
        Me.lblSf.Text = "@.@"
        '
        'lblQk
        '
        Me.lblQk.AutoSize = True
        Me.lblQk.Location = New System.Drawing.Point(176, 96)
        Me.lblQk.Name = "lblQk"
        Me.lblQk.Size = New System.Drawing.Size(29, 12)
        Me.lblQk.TabIndex = 2
        Me.lblQk.Text = "@.@@"
        '
        'lblQs
        '
        Me.lblQs.AutoSize = True
        Me.lblQs.Location = New System.Drawing.Point(176, 72)
        Me.lblQs.Name = "lblQs"
        Me.lblQs.Size = New System.Drawing.Size(29, 12)
        Me.lblQs.TabIndex = 2
        Me.lblQs.Text = "@.@@"
        '
        'lblF1
        '
        Me.lblF1.AutoSize = True
        Me.lblF1.Location = New System.Drawing.Point(176, 48)
        Me.lblF1.Name = "lblF1"
        Me.lblF1.Size = New System.Drawing.Size(95, 12)
        Me.lblF1.TabIndex = 2
        Me.lblF1.Text = "@.@@@ [kgf/mm²]"
        '
        'lblDelta
        '
        Me.lblDelta.AutoSize = True
        Me.lblDelta.Location = New System.Drawing.Point(176, 24)
        Me.lblDelta.Name = "lblDelta"
        Me.lblDelta.Size = New System.Drawing.Size(113, 12)
        Me.lblDelta.TabIndex = 1
        Me.lblDelta.Text = "@.@@@@ [kg/m /mm²]"
        '
        'lblSfResult
        '
        Me.lblSfResult.AutoSize = True
        Me.lblSfResult.Location = New System.Drawing.Point(376, 80)
        Me.lblSfResult.Name = "lblSfResult"
        Me.lblSfResult.Size = New System.Drawing.Size(227, 12)
        Me.lblSfResult.TabIndex = 0
        Me.lblSfResult.Text = "(sf' = @@1) > (sf = @@2)　　　　～ OK"
        '
        'lblSfTitle
        '
        Me.lblSfTitle.AutoSize = True
        Me.lblSfTitle.Location = New System.Drawing.Point(344, 24)
        Me.lblSfTitle.Name = "lblSfTitle"
        Me.lblSfTitle.Size = New System.Drawing.Size(155, 12)
        Me.lblSfTitle.TabIndex = 0
        Me.lblSfTitle.Text = "支持線@@@必要安全率 sf  ="
        '
        'lblSfDashTitle
        '
        Me.lblSfDashTitle.AutoSize = True
        Me.lblSfDashTitle.Location = New System.Drawing.Point(344, 48)
        Me.lblSfDashTitle.Name = "lblSfDashTitle"
        Me.lblSfDashTitle.Size = New System.Drawing.Size(155, 12)
        Me.lblSfDashTitle.TabIndex = 0
        Me.lblSfDashTitle.Text = "支持線@@@発生安全率 sf' ="
        '
        'gpbPre
        '
        Me.gpbPre.Controls.Add(Me.btnGoBackToMainMenu)
        Me.gpbPre.Controls.Add(Me.btnSave)
        Me.gpbPre.Controls.Add(Me.btnPre)
        Me.gpbPre.Location = New System.Drawing.Point(400, 360)
        Me.gpbPre.Name = "gpbPre"
        Me.gpbPre.Size = New System.Drawing.Size(272, 40)
        Me.gpbPre.TabIndex = 3
        Me.gpbPre.TabStop = False
        '
        'btnGoBackToMainMenu
        '
        Me.btnGoBackToMainMenu.Location = New System.Drawing.Point(152, 12)
        Me.btnGoBackToMainMenu.Name = "btnGoBackToMainMenu"
        Me.btnGoBackToMainMenu.Size = New System.Drawing.Size(115, 23)
        Me.btnGoBackToMainMenu.TabIndex = 2
        Me.btnGoBackToMainMenu.Text = "メインメニューへ"
        Me.btnGoBackToMainMenu.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(8, 12)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(67, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "保　存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(80, 12)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(67, 23)
        Me.btnPre.TabIndex = 1
        Me.btnPre.Text = "前　へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtHelp)
        Me.gpbMessage.Location = New System.Drawing.Point(400, 136)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(272, 144)
        Me.gpbMessage.TabIndex = 4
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
        Me.rtxtHelp.Size = New System.Drawing.Size(256, 120)
        Me.rtxtHelp.TabIndex = 59
        Me.rtxtHelp.TabStop = False
        Me.rtxtHelp.Text = ""
        '
        'gpbPrint
        '
        Me.gpbPrint.Controls.Add(Me.rdoPrintSI)
        Me.gpbPrint.Controls.Add(Me.rdoPrintCGS)
        Me.gpbPrint.Controls.Add(Me.btnPrint)
        Me.gpbPrint.Enabled = False
        Me.gpbPrint.Location = New System.Drawing.Point(400, 288)
        Me.gpbPrint.Name = "gpbPrint"
        Me.gpbPrint.Size = New System.Drawing.Size(272, 72)
        Me.gpbPrint.TabIndex = 2
        Me.gpbPrint.TabStop = False
        Me.gpbPrint.Text = "印　刷"
        '
        'rdoPrintSI
        '
        Me.rdoPrintSI.AutoSize = True
        Me.rdoPrintSI.ForeColor = System.Drawing.Color.Blue
        Me.rdoPrintSI.Location = New System.Drawing.Point(24, 22)
        Me.rdoPrintSI.Name = "rdoPrintSI"
        Me.rdoPrintSI.Size = New System.Drawing.Size(119, 16)
        Me.rdoPrintSI.TabIndex = 0
        Me.rdoPrintSI.TabStop = True
        Me.rdoPrintSI.Text = "SI単位系  [ kN ]"
        Me.rdoPrintSI.UseVisualStyleBackColor = True
        '
        'rdoPrintCGS
        '
        Me.rdoPrintCGS.AutoSize = True
        Me.rdoPrintCGS.ForeColor = System.Drawing.Color.Blue
        Me.rdoPrintCGS.Location = New System.Drawing.Point(24, 46)
        Me.rdoPrintCGS.Name = "rdoPrintCGS"
        Me.rdoPrintCGS.Size = New System.Drawing.Size(125, 16)
        Me.rdoPrintCGS.TabIndex = 1
        Me.rdoPrintCGS.TabStop = True
        Me.rdoPrintCGS.Text = "CGS単位系 [ kgf ]"
        Me.rdoPrintCGS.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(192, 40)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'gpbChidoTyouryokuResult
        '
        Me.gpbChidoTyouryokuResult.Controls.Add(Me.btnReSetting)
        Me.gpbChidoTyouryokuResult.Controls.Add(Me.btnCalc)
        Me.gpbChidoTyouryokuResult.Controls.Add(Me.pnlChidoTyouryokuResult)
        Me.gpbChidoTyouryokuResult.Controls.Add(Me.txtSpan)
        Me.gpbChidoTyouryokuResult.Controls.Add(Label5)
        Me.gpbChidoTyouryokuResult.Location = New System.Drawing.Point(8, 136)
        Me.gpbChidoTyouryokuResult.Name = "gpbChidoTyouryokuResult"
        Me.gpbChidoTyouryokuResult.Size = New System.Drawing.Size(384, 264)
        Me.gpbChidoTyouryokuResult.TabIndex = 1
        Me.gpbChidoTyouryokuResult.TabStop = False
        Me.gpbChidoTyouryokuResult.Text = "弛度張力計算"
        '
        'btnReSetting
        '
        Me.btnReSetting.Enabled = False
        Me.btnReSetting.Location = New System.Drawing.Point(264, 27)
        Me.btnReSetting.Name = "btnReSetting"
        Me.btnReSetting.Size = New System.Drawing.Size(112, 23)
        Me.btnReSetting.TabIndex = 2
        Me.btnReSetting.Text = "径間長再設定"
        Me.btnReSetting.UseVisualStyleBackColor = True
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(144, 27)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(112, 23)
        Me.btnCalc.TabIndex = 1
        Me.btnCalc.Text = "弛度張力計算開始"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'pnlChidoTyouryokuResult
        '
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblTDash)
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblTDashTani)
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblTTani)
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblT)
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblLDash)
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblDDash)
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblD)
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblLmax)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label19)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label16)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label15)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label14)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label13)
        Me.pnlChidoTyouryokuResult.Controls.Add(Me.lblDmax)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label12)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label11)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label10)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label9)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label8)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label7)
        Me.pnlChidoTyouryokuResult.Controls.Add(Label6)
        Me.pnlChidoTyouryokuResult.Enabled = False
        Me.pnlChidoTyouryokuResult.Location = New System.Drawing.Point(8, 64)
        Me.pnlChidoTyouryokuResult.Name = "pnlChidoTyouryokuResult"
        Me.pnlChidoTyouryokuResult.Size = New System.Drawing.Size(368, 196)
        Me.pnlChidoTyouryokuResult.TabIndex = 2
        '
        'lblTDash
        '
        Me.lblTDash.AutoSize = True
        Me.lblTDash.Location = New System.Drawing.Point(224, 144)
        Me.lblTDash.Name = "lblTDash"
        Me.lblTDash.Size = New System.Drawing.Size(41, 12)
        Me.lblTDash.TabIndex = 1
        Me.lblTDash.Tag = "【リセット】"
        Me.lblTDash.Text = "―――"
        '
        'lblTDashTani
        '
        Me.lblTDashTani.AutoSize = True
        Me.lblTDashTani.Location = New System.Drawing.Point(280, 144)
        Me.lblTDashTani.Name = "lblTDashTani"
        Me.lblTDashTani.Size = New System.Drawing.Size(35, 12)
        Me.lblTDashTani.TabIndex = 1
        Me.lblTDashTani.Text = "[kgf]"
        '
        'lblTTani
        '
        Me.lblTTani.AutoSize = True
        Me.lblTTani.Location = New System.Drawing.Point(280, 120)
        Me.lblTTani.Name = "lblTTani"
        Me.lblTTani.Size = New System.Drawing.Size(35, 12)
        Me.lblTTani.TabIndex = 1
        Me.lblTTani.Text = "[kgf]"
        '
        'lblT
        '
        Me.lblT.AutoSize = True
        Me.lblT.Location = New System.Drawing.Point(224, 120)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(41, 12)
        Me.lblT.TabIndex = 1
        Me.lblT.Tag = "【リセット】"
        Me.lblT.Text = "―――"
        '
        'lblLDash
        '
        Me.lblLDash.AutoSize = True
        Me.lblLDash.Location = New System.Drawing.Point(224, 168)
        Me.lblLDash.Name = "lblLDash"
        Me.lblLDash.Size = New System.Drawing.Size(41, 12)
        Me.lblLDash.TabIndex = 1
        Me.lblLDash.Tag = "【リセット】"
        Me.lblLDash.Text = "―――"
        '
        'lblDDash
        '
        Me.lblDDash.AutoSize = True
        Me.lblDDash.Location = New System.Drawing.Point(224, 96)
        Me.lblDDash.Name = "lblDDash"
        Me.lblDDash.Size = New System.Drawing.Size(41, 12)
        Me.lblDDash.TabIndex = 1
        Me.lblDDash.Tag = "【リセット】"
        Me.lblDDash.Text = "―――"
        '
        'lblD
        '
        Me.lblD.AutoSize = True
        Me.lblD.Location = New System.Drawing.Point(224, 72)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(41, 12)
        Me.lblD.TabIndex = 1
        Me.lblD.Tag = "【リセット】"
        Me.lblD.Text = "―――"
        '
        'lblLmax
        '
        Me.lblLmax.AutoSize = True
        Me.lblLmax.Location = New System.Drawing.Point(224, 48)
        Me.lblLmax.Name = "lblLmax"
        Me.lblLmax.Size = New System.Drawing.Size(41, 12)
        Me.lblLmax.TabIndex = 1
        Me.lblLmax.Tag = "【リセット】"
        Me.lblLmax.Text = "―――"
        '
        'lblDmax
        '
        Me.lblDmax.AutoSize = True
        Me.lblDmax.Location = New System.Drawing.Point(224, 24)
        Me.lblDmax.Name = "lblDmax"
        Me.lblDmax.Size = New System.Drawing.Size(41, 12)
        Me.lblDmax.TabIndex = 1
        Me.lblDmax.Tag = "【リセット】"
        Me.lblDmax.Text = "―――"
        '
        'txtSpan
        '
        Me.txtSpan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSpan.InputValueRegulation = Gslsn08.Win.Forms.TextBox_Cust.Inputregulation_Type.Only_HalfSizeNumber
        Me.txtSpan.Location = New System.Drawing.Point(85, 29)
        Me.txtSpan.MaxLength = 4
        Me.txtSpan.Memo = Nothing
        Me.txtSpan.Name = "txtSpan"
        Me.txtSpan.Name2 = "径間長(S)"
        Me.txtSpan.Size = New System.Drawing.Size(32, 19)
        Me.txtSpan.StringList = Nothing
        Me.txtSpan.TabIndex = 0
        Me.txtSpan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrmTSub
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 410)
        Me.Controls.Add(Me.gpbChidoTyouryokuResult)
        Me.Controls.Add(Me.gpbPre)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbPrint)
        Me.Controls.Add(Me.gpbSyokiResult)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmTSub"
        Me.Text = "吊金車による延線施工設計計算・単独径間"
        Me.gpbSyokiResult.ResumeLayout(False)
        Me.gpbSyokiResult.PerformLayout()
        Me.gpbPre.ResumeLayout(False)
        Me.gpbMessage.ResumeLayout(False)
        Me.gpbPrint.ResumeLayout(False)
        Me.gpbPrint.PerformLayout()
        Me.gpbChidoTyouryokuResult.ResumeLayout(False)
        Me.gpbChidoTyouryokuResult.PerformLayout()
        Me.pnlChidoTyouryokuResult.ResumeLayout(False)
        Me.pnlChidoTyouryokuResult.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents gpbSyokiResult As System.Windows.Forms.GroupBox
    Private WithEvents lblSfDash As System.Windows.Forms.Label 'sf'
    Private WithEvents lblSf As System.Windows.Forms.Label    'sf
    Private WithEvents lblQk As System.Windows.Forms.Label    'qk
    Private WithEvents lblQs As System.Windows.Forms.Label    'qs
    Private WithEvents lblF1 As System.Windows.Forms.Label    'f1
    Private WithEvents lblDelta As System.Windows.Forms.Label 'delta
    Private WithEvents lblSfResult As System.Windows.Forms.Label  '必要安全率の計算結果
    Private WithEvents gpbPre As System.Windows.Forms.GroupBox
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents rtxtHelp As System.Windows.Forms.RichTextBox
    Private WithEvents gpbPrint As System.Windows.Forms.GroupBox
    Private WithEvents rdoPrintSI As System.Windows.Forms.RadioButton
    Private WithEvents rdoPrintCGS As System.Windows.Forms.RadioButton
    Private WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents lblSfTitle As System.Windows.Forms.Label
    Private WithEvents lblSfDashTitle As System.Windows.Forms.Label
    Private WithEvents btnGoBackToMainMenu As System.Windows.Forms.Button
    Private WithEvents gpbChidoTyouryokuResult As System.Windows.Forms.GroupBox
    Private WithEvents txtSpan As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents btnReSetting As System.Windows.Forms.Button
    Private WithEvents btnCalc As System.Windows.Forms.Button
    Private WithEvents pnlChidoTyouryokuResult As System.Windows.Forms.Panel
    Private WithEvents lblTDash As System.Windows.Forms.Label
    Private WithEvents lblT As System.Windows.Forms.Label
    Private WithEvents lblLDash As System.Windows.Forms.Label
    Private WithEvents lblDDash As System.Windows.Forms.Label
    Private WithEvents lblD As System.Windows.Forms.Label
    Private WithEvents lblLmax As System.Windows.Forms.Label
    Private WithEvents lblDmax As System.Windows.Forms.Label
    Private WithEvents lblTDashTani As System.Windows.Forms.Label
    Private WithEvents lblTTani As System.Windows.Forms.Label
    Private WithEvents btnSave As System.Windows.Forms.Button
End Class
