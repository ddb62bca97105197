Partial Public Class ARptR02Input
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.txtLineNameTCount = New DataDynamics.ActiveReports.TextBox
        Me.txtKentouJyoutai = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.txtRowHuzokusen = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.txtRowHikisen = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenRD = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenRD = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeRD = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenRD = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.txtColumnSetsudanKajyuu = New DataDynamics.ActiveReports.TextBox
        Me.txtColumnDanseiKeisuu = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.txtColumnIniTension = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenName = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenChokkei = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenSetsudanKajyuu = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenDanseiKeisuu = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenTensionZoukaritsu = New DataDynamics.ActiveReports.TextBox
        Me.txtShijisenIniTension = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenName = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenChokkei = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenSetsudanKajyuu = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenDanseiKeisuu = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenTensionZoukaritsu = New DataDynamics.ActiveReports.TextBox
        Me.txtHuzokusenIniTension = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeName = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeChokkei = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeSetsudanKajyuu = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeDanseiKeisuu = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeTensionZoukaritsu = New DataDynamics.ActiveReports.TextBox
        Me.txtRenketsuRopeIniTension = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenName = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenChokkei = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenSetsudanKajyuu = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenDanseiKeisuu = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenTensionZoukaritsu = New DataDynamics.ActiveReports.TextBox
        Me.txtHikisenIniTension = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsurikinWeight = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.txtColumn1FEWeight = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtColumn2FEWeight = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsurikinDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtShijikiWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtFEWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtFEWeightOther = New DataDynamics.ActiveReports.TextBox
        Me.txtFEWeightAll = New DataDynamics.ActiveReports.TextBox
        Me.txtTsurikinSpace = New DataDynamics.ActiveReports.TextBox
        Me.txtMaxShijiTension = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRowHuzokusen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRowHikisen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenRD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenRD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeRD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenRD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColumnSetsudanKajyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColumnDanseiKeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColumnIniTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenSetsudanKajyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenDanseiKeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenTensionZoukaritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijisenIniTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenSetsudanKajyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenDanseiKeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenTensionZoukaritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHuzokusenIniTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeSetsudanKajyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeDanseiKeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeTensionZoukaritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRenketsuRopeIniTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenSetsudanKajyuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenDanseiKeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenTensionZoukaritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikisenIniTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsurikinWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColumn1FEWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColumn2FEWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsurikinDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijikiWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFEWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFEWeightOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFEWeightAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsurikinSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxShijiTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtMainTitle, Me.txtTime, Me.Line1})
        Me.PageHeader.Height = 0.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtMainTitle
        '
        Me.txtMainTitle.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMainTitle.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMainTitle.Border.RightColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMainTitle.Border.TopColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMainTitle.Height = 0.1979167!
        Me.txtMainTitle.Left = 0!
        Me.txtMainTitle.Name = "txtMainTitle"
        Me.txtMainTitle.Style = "ddo-char-set: 128; font-size: 9.75pt; vertical-align: middle; "
        Me.txtMainTitle.Text = "* 吊金車による延線施工設計(連続径間) *"
        Me.txtMainTitle.Top = 0!
        Me.txtMainTitle.Width = 4.961806!
        '
        'txtTime
        '
        Me.txtTime.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTime.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTime.Border.RightColor = System.Drawing.Color.Black
        Me.txtTime.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTime.Border.TopColor = System.Drawing.Color.Black
        Me.txtTime.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTime.CanGrow = False
        Me.txtTime.Height = 0.1979167!
        Me.txtTime.Left = 9.083329!
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Style = "ddo-char-set: 128; text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.txtTime.Text = "平成@@年@@月@@日"
        Me.txtTime.Top = 0!
        Me.txtTime.Width = 1.795139!
        '
        'Line1
        '
        Me.Line1.Border.BottomColor = System.Drawing.Color.Black
        Me.Line1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.LeftColor = System.Drawing.Color.Black
        Me.Line1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.RightColor = System.Drawing.Color.Black
        Me.Line1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.TopColor = System.Drawing.Color.Black
        Me.Line1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.1979167!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.1979167!
        Me.Line1.Y2 = 0.1979167!
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox3, Me.txtLineNameTCount, Me.txtKentouJyoutai, Me.TextBox2, Me.TextBox1, Me.TextBox4, Me.TextBox5, Me.txtRowHuzokusen, Me.TextBox7, Me.txtRowHikisen, Me.TextBox9, Me.txtShijisenRD, Me.txtHuzokusenRD, Me.txtRenketsuRopeRD, Me.txtHikisenRD, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.txtColumnSetsudanKajyuu, Me.txtColumnDanseiKeisuu, Me.TextBox20, Me.txtColumnIniTension, Me.txtShijisenName, Me.txtShijisenTaniWeight, Me.txtShijisenChokkei, Me.txtShijisenDanmenseki, Me.txtShijisenSetsudanKajyuu, Me.txtShijisenDanseiKeisuu, Me.txtShijisenTensionZoukaritsu, Me.txtShijisenIniTension, Me.txtHuzokusenName, Me.txtHuzokusenTaniWeight, Me.txtHuzokusenChokkei, Me.txtHuzokusenDanmenseki, Me.txtHuzokusenSetsudanKajyuu, Me.txtHuzokusenDanseiKeisuu, Me.txtHuzokusenTensionZoukaritsu, Me.txtHuzokusenIniTension, Me.txtRenketsuRopeName, Me.txtRenketsuRopeTaniWeight, Me.txtRenketsuRopeChokkei, Me.txtRenketsuRopeDanmenseki, Me.txtRenketsuRopeSetsudanKajyuu, Me.txtRenketsuRopeDanseiKeisuu, Me.txtRenketsuRopeTensionZoukaritsu, Me.txtRenketsuRopeIniTension, Me.txtHikisenName, Me.txtHikisenTaniWeight, Me.txtHikisenChokkei, Me.txtHikisenDanmenseki, Me.txtHikisenSetsudanKajyuu, Me.txtHikisenDanseiKeisuu, Me.txtHikisenTensionZoukaritsu, Me.txtHikisenIniTension, Me.TextBox10, Me.TextBox6, Me.TextBox8, Me.txtTsurikinWeight, Me.TextBox12, Me.txtColumn1FEWeight, Me.TextBox18, Me.TextBox19, Me.TextBox21, Me.TextBox22, Me.txtColumn2FEWeight, Me.TextBox24, Me.TextBox25, Me.txtTsurikinDanmenseki, Me.txtShijikiWeight, Me.txtFEWeight, Me.txtFEWeightOther, Me.txtFEWeightAll, Me.txtTsurikinSpace, Me.txtMaxShijiTension})
        Me.Detail.Height = 3.5!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = ""
        Me.TextBox3.Text = "** 入 力 条 件 **"
        Me.TextBox3.Top = 0.8125!
        Me.TextBox3.Width = 2.5625!
        '
        'txtLineNameTCount
        '
        Me.txtLineNameTCount.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.RightColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.TopColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Height = 0.1979167!
        Me.txtLineNameTCount.Left = 0!
        Me.txtLineNameTCount.Name = "txtLineNameTCount"
        Me.txtLineNameTCount.Style = ""
        Me.txtLineNameTCount.Text = "線路名：<< @1 >>　延線鉄塔基数：@2基"
        Me.txtLineNameTCount.Top = 0.4875!
        Me.txtLineNameTCount.Width = 5.895823!
        '
        'txtKentouJyoutai
        '
        Me.txtKentouJyoutai.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.RightColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.TopColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Height = 0.1979167!
        Me.txtKentouJyoutai.Left = 0!
        Me.txtKentouJyoutai.Name = "txtKentouJyoutai"
        Me.txtKentouJyoutai.Style = ""
        Me.txtKentouJyoutai.Text = "<< @@ 時 >>"
        Me.txtKentouJyoutai.Top = 0.06249996!
        Me.txtKentouJyoutai.Width = 8.010407!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 8.041667!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "ddo-char-set: 128; background-color: #FFC0C0; font-size: 8.25pt; "
        Me.TextBox2.Text = "※←【展開時】【延線時】【回収時】で表示が変わる"
        Me.TextBox2.Top = 0.08271816!
        Me.TextBox2.Visible = False
        Me.TextBox2.Width = 2.801099!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = ""
        Me.TextBox1.Text = "■ 線　種"
        Me.TextBox1.Top = 1.125!
        Me.TextBox1.Width = 2.5625!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.25!
        Me.TextBox4.Left = 0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox4.Text = "線　種"
        Me.TextBox4.Top = 1.375!
        Me.TextBox4.Width = 0.9!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox5.Text = "支　持　線"
        Me.TextBox5.Top = 1.625!
        Me.TextBox5.Width = 0.9!
        '
        'txtRowHuzokusen
        '
        Me.txtRowHuzokusen.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRowHuzokusen.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRowHuzokusen.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRowHuzokusen.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRowHuzokusen.Border.RightColor = System.Drawing.Color.Black
        Me.txtRowHuzokusen.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRowHuzokusen.Border.TopColor = System.Drawing.Color.Black
        Me.txtRowHuzokusen.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRowHuzokusen.Height = 0.2!
        Me.txtRowHuzokusen.Left = 0!
        Me.txtRowHuzokusen.Name = "txtRowHuzokusen"
        Me.txtRowHuzokusen.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtRowHuzokusen.Text = "付　属　線"
        Me.txtRowHuzokusen.Top = 1.825!
        Me.txtRowHuzokusen.Width = 0.9!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Height = 0.2!
        Me.TextBox7.Left = 0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox7.Text = "連結ロープ"
        Me.TextBox7.Top = 2.025!
        Me.TextBox7.Width = 0.9!
        '
        'txtRowHikisen
        '
        Me.txtRowHikisen.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRowHikisen.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRowHikisen.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRowHikisen.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRowHikisen.Border.RightColor = System.Drawing.Color.Black
        Me.txtRowHikisen.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRowHikisen.Border.TopColor = System.Drawing.Color.Black
        Me.txtRowHikisen.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRowHikisen.Height = 0.2!
        Me.txtRowHikisen.Left = 0!
        Me.txtRowHikisen.Name = "txtRowHikisen"
        Me.txtRowHikisen.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtRowHikisen.Tag = "延線時専用"
        Me.txtRowHikisen.Text = "引　き　線"
        Me.txtRowHikisen.Top = 2.225!
        Me.txtRowHikisen.Visible = False
        Me.txtRowHikisen.Width = 0.9!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Height = 0.25!
        Me.TextBox9.Left = 0.9!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox9.Text = "種　別"
        Me.TextBox9.Top = 1.375!
        Me.TextBox9.Width = 0.65!
        '
        'txtShijisenRD
        '
        Me.txtShijisenRD.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenRD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenRD.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenRD.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenRD.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenRD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenRD.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenRD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenRD.Height = 0.2!
        Me.txtShijisenRD.Left = 0.9!
        Me.txtShijisenRD.Name = "txtShijisenRD"
        Me.txtShijisenRD.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenRD.Text = Nothing
        Me.txtShijisenRD.Top = 1.625!
        Me.txtShijisenRD.Width = 0.65!
        '
        'txtHuzokusenRD
        '
        Me.txtHuzokusenRD.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenRD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenRD.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenRD.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenRD.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenRD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenRD.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenRD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenRD.Height = 0.2!
        Me.txtHuzokusenRD.Left = 0.9!
        Me.txtHuzokusenRD.Name = "txtHuzokusenRD"
        Me.txtHuzokusenRD.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenRD.Text = Nothing
        Me.txtHuzokusenRD.Top = 1.825!
        Me.txtHuzokusenRD.Width = 0.65!
        '
        'txtRenketsuRopeRD
        '
        Me.txtRenketsuRopeRD.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeRD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeRD.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeRD.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeRD.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeRD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeRD.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeRD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeRD.Height = 0.2!
        Me.txtRenketsuRopeRD.Left = 0.9!
        Me.txtRenketsuRopeRD.Name = "txtRenketsuRopeRD"
        Me.txtRenketsuRopeRD.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeRD.Text = Nothing
        Me.txtRenketsuRopeRD.Top = 2.025!
        Me.txtRenketsuRopeRD.Width = 0.65!
        '
        'txtHikisenRD
        '
        Me.txtHikisenRD.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenRD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenRD.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenRD.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenRD.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenRD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenRD.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenRD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenRD.Height = 0.2!
        Me.txtHikisenRD.Left = 0.9!
        Me.txtHikisenRD.Name = "txtHikisenRD"
        Me.txtHikisenRD.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenRD.Text = Nothing
        Me.txtHikisenRD.Top = 2.225!
        Me.txtHikisenRD.Visible = False
        Me.txtHikisenRD.Width = 0.65!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Height = 0.25!
        Me.TextBox14.Left = 1.55!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox14.Text = "名　　称"
        Me.TextBox14.Top = 1.375!
        Me.TextBox14.Width = 2.5!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Height = 0.25!
        Me.TextBox15.Left = 4.05!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox15.Text = "単位重量[kg/m]"
        Me.TextBox15.Top = 1.375!
        Me.TextBox15.Width = 1.05!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Height = 0.25!
        Me.TextBox16.Left = 5.1!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox16.Text = "径[mm]"
        Me.TextBox16.Top = 1.375!
        Me.TextBox16.Width = 0.8!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Height = 0.25!
        Me.TextBox17.Left = 5.9!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox17.Text = "断面積[mm²]"
        Me.TextBox17.Top = 1.375!
        Me.TextBox17.Width = 0.9!
        '
        'txtColumnSetsudanKajyuu
        '
        Me.txtColumnSetsudanKajyuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtColumnSetsudanKajyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnSetsudanKajyuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtColumnSetsudanKajyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnSetsudanKajyuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtColumnSetsudanKajyuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnSetsudanKajyuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtColumnSetsudanKajyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnSetsudanKajyuu.Height = 0.25!
        Me.txtColumnSetsudanKajyuu.Left = 6.8!
        Me.txtColumnSetsudanKajyuu.Name = "txtColumnSetsudanKajyuu"
        Me.txtColumnSetsudanKajyuu.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtColumnSetsudanKajyuu.Text = "切断荷重[@@@]"
        Me.txtColumnSetsudanKajyuu.Top = 1.375!
        Me.txtColumnSetsudanKajyuu.Width = 1!
        '
        'txtColumnDanseiKeisuu
        '
        Me.txtColumnDanseiKeisuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtColumnDanseiKeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnDanseiKeisuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtColumnDanseiKeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnDanseiKeisuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtColumnDanseiKeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnDanseiKeisuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtColumnDanseiKeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnDanseiKeisuu.Height = 0.25!
        Me.txtColumnDanseiKeisuu.Left = 7.8!
        Me.txtColumnDanseiKeisuu.Name = "txtColumnDanseiKeisuu"
        Me.txtColumnDanseiKeisuu.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtColumnDanseiKeisuu.Text = "弾性係数[@@@/mm²]"
        Me.txtColumnDanseiKeisuu.Top = 1.375!
        Me.txtColumnDanseiKeisuu.Width = 1.25!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox20.Height = 0.25!
        Me.TextBox20.Left = 9.05!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox20.Text = "張力増加率"
        Me.TextBox20.Top = 1.375!
        Me.TextBox20.Width = 0.9!
        '
        'txtColumnIniTension
        '
        Me.txtColumnIniTension.Border.BottomColor = System.Drawing.Color.Black
        Me.txtColumnIniTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnIniTension.Border.LeftColor = System.Drawing.Color.Black
        Me.txtColumnIniTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnIniTension.Border.RightColor = System.Drawing.Color.Black
        Me.txtColumnIniTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnIniTension.Border.TopColor = System.Drawing.Color.Black
        Me.txtColumnIniTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumnIniTension.Height = 0.25!
        Me.txtColumnIniTension.Left = 9.95!
        Me.txtColumnIniTension.Name = "txtColumnIniTension"
        Me.txtColumnIniTension.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtColumnIniTension.Text = "初期張力[@@@]"
        Me.txtColumnIniTension.Top = 1.375!
        Me.txtColumnIniTension.Width = 0.95!
        '
        'txtShijisenName
        '
        Me.txtShijisenName.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenName.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenName.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenName.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenName.Height = 0.2!
        Me.txtShijisenName.Left = 1.55!
        Me.txtShijisenName.Name = "txtShijisenName"
        Me.txtShijisenName.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenName.Text = Nothing
        Me.txtShijisenName.Top = 1.625!
        Me.txtShijisenName.Width = 2.5!
        '
        'txtShijisenTaniWeight
        '
        Me.txtShijisenTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenTaniWeight.Height = 0.2!
        Me.txtShijisenTaniWeight.Left = 4.05!
        Me.txtShijisenTaniWeight.Name = "txtShijisenTaniWeight"
        Me.txtShijisenTaniWeight.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenTaniWeight.Text = Nothing
        Me.txtShijisenTaniWeight.Top = 1.625!
        Me.txtShijisenTaniWeight.Width = 1.05!
        '
        'txtShijisenChokkei
        '
        Me.txtShijisenChokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenChokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenChokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenChokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenChokkei.Height = 0.2!
        Me.txtShijisenChokkei.Left = 5.1!
        Me.txtShijisenChokkei.Name = "txtShijisenChokkei"
        Me.txtShijisenChokkei.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenChokkei.Text = Nothing
        Me.txtShijisenChokkei.Top = 1.625!
        Me.txtShijisenChokkei.Width = 0.8!
        '
        'txtShijisenDanmenseki
        '
        Me.txtShijisenDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenDanmenseki.Height = 0.2!
        Me.txtShijisenDanmenseki.Left = 5.9!
        Me.txtShijisenDanmenseki.Name = "txtShijisenDanmenseki"
        Me.txtShijisenDanmenseki.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenDanmenseki.Text = Nothing
        Me.txtShijisenDanmenseki.Top = 1.625!
        Me.txtShijisenDanmenseki.Width = 0.9!
        '
        'txtShijisenSetsudanKajyuu
        '
        Me.txtShijisenSetsudanKajyuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenSetsudanKajyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenSetsudanKajyuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenSetsudanKajyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenSetsudanKajyuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenSetsudanKajyuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenSetsudanKajyuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenSetsudanKajyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenSetsudanKajyuu.Height = 0.2!
        Me.txtShijisenSetsudanKajyuu.Left = 6.8!
        Me.txtShijisenSetsudanKajyuu.Name = "txtShijisenSetsudanKajyuu"
        Me.txtShijisenSetsudanKajyuu.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenSetsudanKajyuu.Text = Nothing
        Me.txtShijisenSetsudanKajyuu.Top = 1.625!
        Me.txtShijisenSetsudanKajyuu.Width = 1!
        '
        'txtShijisenDanseiKeisuu
        '
        Me.txtShijisenDanseiKeisuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenDanseiKeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenDanseiKeisuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenDanseiKeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenDanseiKeisuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenDanseiKeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenDanseiKeisuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenDanseiKeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenDanseiKeisuu.Height = 0.2!
        Me.txtShijisenDanseiKeisuu.Left = 7.8!
        Me.txtShijisenDanseiKeisuu.Name = "txtShijisenDanseiKeisuu"
        Me.txtShijisenDanseiKeisuu.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenDanseiKeisuu.Text = Nothing
        Me.txtShijisenDanseiKeisuu.Top = 1.625!
        Me.txtShijisenDanseiKeisuu.Width = 1.25!
        '
        'txtShijisenTensionZoukaritsu
        '
        Me.txtShijisenTensionZoukaritsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenTensionZoukaritsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenTensionZoukaritsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenTensionZoukaritsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenTensionZoukaritsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenTensionZoukaritsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenTensionZoukaritsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenTensionZoukaritsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenTensionZoukaritsu.Height = 0.2!
        Me.txtShijisenTensionZoukaritsu.Left = 9.05!
        Me.txtShijisenTensionZoukaritsu.Name = "txtShijisenTensionZoukaritsu"
        Me.txtShijisenTensionZoukaritsu.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenTensionZoukaritsu.Text = Nothing
        Me.txtShijisenTensionZoukaritsu.Top = 1.625!
        Me.txtShijisenTensionZoukaritsu.Width = 0.9!
        '
        'txtShijisenIniTension
        '
        Me.txtShijisenIniTension.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijisenIniTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenIniTension.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijisenIniTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenIniTension.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijisenIniTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenIniTension.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijisenIniTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijisenIniTension.Height = 0.2!
        Me.txtShijisenIniTension.Left = 9.95!
        Me.txtShijisenIniTension.Name = "txtShijisenIniTension"
        Me.txtShijisenIniTension.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijisenIniTension.Text = "―――"
        Me.txtShijisenIniTension.Top = 1.625!
        Me.txtShijisenIniTension.Width = 0.95!
        '
        'txtHuzokusenName
        '
        Me.txtHuzokusenName.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenName.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenName.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenName.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenName.Height = 0.2!
        Me.txtHuzokusenName.Left = 1.55!
        Me.txtHuzokusenName.Name = "txtHuzokusenName"
        Me.txtHuzokusenName.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenName.Text = Nothing
        Me.txtHuzokusenName.Top = 1.825!
        Me.txtHuzokusenName.Width = 2.5!
        '
        'txtHuzokusenTaniWeight
        '
        Me.txtHuzokusenTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenTaniWeight.Height = 0.2!
        Me.txtHuzokusenTaniWeight.Left = 4.05!
        Me.txtHuzokusenTaniWeight.Name = "txtHuzokusenTaniWeight"
        Me.txtHuzokusenTaniWeight.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenTaniWeight.Text = Nothing
        Me.txtHuzokusenTaniWeight.Top = 1.825!
        Me.txtHuzokusenTaniWeight.Width = 1.05!
        '
        'txtHuzokusenChokkei
        '
        Me.txtHuzokusenChokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenChokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenChokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenChokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenChokkei.Height = 0.2!
        Me.txtHuzokusenChokkei.Left = 5.1!
        Me.txtHuzokusenChokkei.Name = "txtHuzokusenChokkei"
        Me.txtHuzokusenChokkei.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenChokkei.Text = Nothing
        Me.txtHuzokusenChokkei.Top = 1.825!
        Me.txtHuzokusenChokkei.Width = 0.8!
        '
        'txtHuzokusenDanmenseki
        '
        Me.txtHuzokusenDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenDanmenseki.Height = 0.2!
        Me.txtHuzokusenDanmenseki.Left = 5.9!
        Me.txtHuzokusenDanmenseki.Name = "txtHuzokusenDanmenseki"
        Me.txtHuzokusenDanmenseki.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenDanmenseki.Text = Nothing
        Me.txtHuzokusenDanmenseki.Top = 1.825!
        Me.txtHuzokusenDanmenseki.Width = 0.9!
        '
        'txtHuzokusenSetsudanKajyuu
        '
        Me.txtHuzokusenSetsudanKajyuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenSetsudanKajyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenSetsudanKajyuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenSetsudanKajyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenSetsudanKajyuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenSetsudanKajyuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenSetsudanKajyuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenSetsudanKajyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenSetsudanKajyuu.Height = 0.2!
        Me.txtHuzokusenSetsudanKajyuu.Left = 6.8!
        Me.txtHuzokusenSetsudanKajyuu.Name = "txtHuzokusenSetsudanKajyuu"
        Me.txtHuzokusenSetsudanKajyuu.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenSetsudanKajyuu.Text = Nothing
        Me.txtHuzokusenSetsudanKajyuu.Top = 1.825!
        Me.txtHuzokusenSetsudanKajyuu.Width = 1!
        '
        'txtHuzokusenDanseiKeisuu
        '
        Me.txtHuzokusenDanseiKeisuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenDanseiKeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenDanseiKeisuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenDanseiKeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenDanseiKeisuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenDanseiKeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenDanseiKeisuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenDanseiKeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenDanseiKeisuu.Height = 0.2!
        Me.txtHuzokusenDanseiKeisuu.Left = 7.8!
        Me.txtHuzokusenDanseiKeisuu.Name = "txtHuzokusenDanseiKeisuu"
        Me.txtHuzokusenDanseiKeisuu.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenDanseiKeisuu.Text = "―――"
        Me.txtHuzokusenDanseiKeisuu.Top = 1.825!
        Me.txtHuzokusenDanseiKeisuu.Width = 1.25!
        '
        'txtHuzokusenTensionZoukaritsu
        '
        Me.txtHuzokusenTensionZoukaritsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenTensionZoukaritsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenTensionZoukaritsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenTensionZoukaritsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenTensionZoukaritsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenTensionZoukaritsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenTensionZoukaritsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenTensionZoukaritsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenTensionZoukaritsu.Height = 0.2!
        Me.txtHuzokusenTensionZoukaritsu.Left = 9.05!
        Me.txtHuzokusenTensionZoukaritsu.Name = "txtHuzokusenTensionZoukaritsu"
        Me.txtHuzokusenTensionZoukaritsu.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenTensionZoukaritsu.Text = Nothing
        Me.txtHuzokusenTensionZoukaritsu.Top = 1.825!
        Me.txtHuzokusenTensionZoukaritsu.Width = 0.9!
        '
        'txtHuzokusenIniTension
        '
        Me.txtHuzokusenIniTension.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHuzokusenIniTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenIniTension.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHuzokusenIniTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenIniTension.Border.RightColor = System.Drawing.Color.Black
        Me.txtHuzokusenIniTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenIniTension.Border.TopColor = System.Drawing.Color.Black
        Me.txtHuzokusenIniTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHuzokusenIniTension.Height = 0.2!
        Me.txtHuzokusenIniTension.Left = 9.95!
        Me.txtHuzokusenIniTension.Name = "txtHuzokusenIniTension"
        Me.txtHuzokusenIniTension.Style = "text-align: center; white-space: nowrap; "
        Me.txtHuzokusenIniTension.Text = Nothing
        Me.txtHuzokusenIniTension.Top = 1.825!
        Me.txtHuzokusenIniTension.Width = 0.95!
        '
        'txtRenketsuRopeName
        '
        Me.txtRenketsuRopeName.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeName.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeName.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeName.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeName.Height = 0.2!
        Me.txtRenketsuRopeName.Left = 1.55!
        Me.txtRenketsuRopeName.Name = "txtRenketsuRopeName"
        Me.txtRenketsuRopeName.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeName.Text = Nothing
        Me.txtRenketsuRopeName.Top = 2.025!
        Me.txtRenketsuRopeName.Width = 2.5!
        '
        'txtRenketsuRopeTaniWeight
        '
        Me.txtRenketsuRopeTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeTaniWeight.Height = 0.2!
        Me.txtRenketsuRopeTaniWeight.Left = 4.05!
        Me.txtRenketsuRopeTaniWeight.Name = "txtRenketsuRopeTaniWeight"
        Me.txtRenketsuRopeTaniWeight.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeTaniWeight.Text = Nothing
        Me.txtRenketsuRopeTaniWeight.Top = 2.025!
        Me.txtRenketsuRopeTaniWeight.Width = 1.05!
        '
        'txtRenketsuRopeChokkei
        '
        Me.txtRenketsuRopeChokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeChokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeChokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeChokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeChokkei.Height = 0.2!
        Me.txtRenketsuRopeChokkei.Left = 5.1!
        Me.txtRenketsuRopeChokkei.Name = "txtRenketsuRopeChokkei"
        Me.txtRenketsuRopeChokkei.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeChokkei.Text = Nothing
        Me.txtRenketsuRopeChokkei.Top = 2.025!
        Me.txtRenketsuRopeChokkei.Width = 0.8!
        '
        'txtRenketsuRopeDanmenseki
        '
        Me.txtRenketsuRopeDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeDanmenseki.Height = 0.2!
        Me.txtRenketsuRopeDanmenseki.Left = 5.9!
        Me.txtRenketsuRopeDanmenseki.Name = "txtRenketsuRopeDanmenseki"
        Me.txtRenketsuRopeDanmenseki.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeDanmenseki.Text = Nothing
        Me.txtRenketsuRopeDanmenseki.Top = 2.025!
        Me.txtRenketsuRopeDanmenseki.Width = 0.9!
        '
        'txtRenketsuRopeSetsudanKajyuu
        '
        Me.txtRenketsuRopeSetsudanKajyuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeSetsudanKajyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeSetsudanKajyuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeSetsudanKajyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeSetsudanKajyuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeSetsudanKajyuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeSetsudanKajyuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeSetsudanKajyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeSetsudanKajyuu.Height = 0.2!
        Me.txtRenketsuRopeSetsudanKajyuu.Left = 6.8!
        Me.txtRenketsuRopeSetsudanKajyuu.Name = "txtRenketsuRopeSetsudanKajyuu"
        Me.txtRenketsuRopeSetsudanKajyuu.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeSetsudanKajyuu.Text = Nothing
        Me.txtRenketsuRopeSetsudanKajyuu.Top = 2.025!
        Me.txtRenketsuRopeSetsudanKajyuu.Width = 1!
        '
        'txtRenketsuRopeDanseiKeisuu
        '
        Me.txtRenketsuRopeDanseiKeisuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeDanseiKeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeDanseiKeisuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeDanseiKeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeDanseiKeisuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeDanseiKeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeDanseiKeisuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeDanseiKeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeDanseiKeisuu.Height = 0.2!
        Me.txtRenketsuRopeDanseiKeisuu.Left = 7.8!
        Me.txtRenketsuRopeDanseiKeisuu.Name = "txtRenketsuRopeDanseiKeisuu"
        Me.txtRenketsuRopeDanseiKeisuu.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeDanseiKeisuu.Text = "―――"
        Me.txtRenketsuRopeDanseiKeisuu.Top = 2.025!
        Me.txtRenketsuRopeDanseiKeisuu.Width = 1.25!
        '
        'txtRenketsuRopeTensionZoukaritsu
        '
        Me.txtRenketsuRopeTensionZoukaritsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeTensionZoukaritsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeTensionZoukaritsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeTensionZoukaritsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeTensionZoukaritsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeTensionZoukaritsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeTensionZoukaritsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeTensionZoukaritsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeTensionZoukaritsu.Height = 0.2!
        Me.txtRenketsuRopeTensionZoukaritsu.Left = 9.05!
        Me.txtRenketsuRopeTensionZoukaritsu.Name = "txtRenketsuRopeTensionZoukaritsu"
        Me.txtRenketsuRopeTensionZoukaritsu.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeTensionZoukaritsu.Text = Nothing
        Me.txtRenketsuRopeTensionZoukaritsu.Top = 2.025!
        Me.txtRenketsuRopeTensionZoukaritsu.Width = 0.9!
        '
        'txtRenketsuRopeIniTension
        '
        Me.txtRenketsuRopeIniTension.Border.BottomColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeIniTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeIniTension.Border.LeftColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeIniTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeIniTension.Border.RightColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeIniTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeIniTension.Border.TopColor = System.Drawing.Color.Black
        Me.txtRenketsuRopeIniTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtRenketsuRopeIniTension.Height = 0.2!
        Me.txtRenketsuRopeIniTension.Left = 9.95!
        Me.txtRenketsuRopeIniTension.Name = "txtRenketsuRopeIniTension"
        Me.txtRenketsuRopeIniTension.Style = "text-align: center; white-space: nowrap; "
        Me.txtRenketsuRopeIniTension.Text = Nothing
        Me.txtRenketsuRopeIniTension.Top = 2.025!
        Me.txtRenketsuRopeIniTension.Width = 0.95!
        '
        'txtHikisenName
        '
        Me.txtHikisenName.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenName.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenName.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenName.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenName.Height = 0.2!
        Me.txtHikisenName.Left = 1.55!
        Me.txtHikisenName.Name = "txtHikisenName"
        Me.txtHikisenName.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenName.Text = Nothing
        Me.txtHikisenName.Top = 2.225!
        Me.txtHikisenName.Visible = False
        Me.txtHikisenName.Width = 2.5!
        '
        'txtHikisenTaniWeight
        '
        Me.txtHikisenTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenTaniWeight.Height = 0.2!
        Me.txtHikisenTaniWeight.Left = 4.05!
        Me.txtHikisenTaniWeight.Name = "txtHikisenTaniWeight"
        Me.txtHikisenTaniWeight.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenTaniWeight.Text = Nothing
        Me.txtHikisenTaniWeight.Top = 2.225!
        Me.txtHikisenTaniWeight.Visible = False
        Me.txtHikisenTaniWeight.Width = 1.05!
        '
        'txtHikisenChokkei
        '
        Me.txtHikisenChokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenChokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenChokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenChokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenChokkei.Height = 0.2!
        Me.txtHikisenChokkei.Left = 5.1!
        Me.txtHikisenChokkei.Name = "txtHikisenChokkei"
        Me.txtHikisenChokkei.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenChokkei.Text = Nothing
        Me.txtHikisenChokkei.Top = 2.225!
        Me.txtHikisenChokkei.Visible = False
        Me.txtHikisenChokkei.Width = 0.8!
        '
        'txtHikisenDanmenseki
        '
        Me.txtHikisenDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenDanmenseki.Height = 0.2!
        Me.txtHikisenDanmenseki.Left = 5.9!
        Me.txtHikisenDanmenseki.Name = "txtHikisenDanmenseki"
        Me.txtHikisenDanmenseki.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenDanmenseki.Text = Nothing
        Me.txtHikisenDanmenseki.Top = 2.225!
        Me.txtHikisenDanmenseki.Visible = False
        Me.txtHikisenDanmenseki.Width = 0.9!
        '
        'txtHikisenSetsudanKajyuu
        '
        Me.txtHikisenSetsudanKajyuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenSetsudanKajyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenSetsudanKajyuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenSetsudanKajyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenSetsudanKajyuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenSetsudanKajyuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenSetsudanKajyuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenSetsudanKajyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenSetsudanKajyuu.Height = 0.2!
        Me.txtHikisenSetsudanKajyuu.Left = 6.8!
        Me.txtHikisenSetsudanKajyuu.Name = "txtHikisenSetsudanKajyuu"
        Me.txtHikisenSetsudanKajyuu.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenSetsudanKajyuu.Text = Nothing
        Me.txtHikisenSetsudanKajyuu.Top = 2.225!
        Me.txtHikisenSetsudanKajyuu.Visible = False
        Me.txtHikisenSetsudanKajyuu.Width = 1!
        '
        'txtHikisenDanseiKeisuu
        '
        Me.txtHikisenDanseiKeisuu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenDanseiKeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenDanseiKeisuu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenDanseiKeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenDanseiKeisuu.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenDanseiKeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenDanseiKeisuu.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenDanseiKeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenDanseiKeisuu.Height = 0.2!
        Me.txtHikisenDanseiKeisuu.Left = 7.8!
        Me.txtHikisenDanseiKeisuu.Name = "txtHikisenDanseiKeisuu"
        Me.txtHikisenDanseiKeisuu.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenDanseiKeisuu.Text = "―――"
        Me.txtHikisenDanseiKeisuu.Top = 2.225!
        Me.txtHikisenDanseiKeisuu.Visible = False
        Me.txtHikisenDanseiKeisuu.Width = 1.25!
        '
        'txtHikisenTensionZoukaritsu
        '
        Me.txtHikisenTensionZoukaritsu.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenTensionZoukaritsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenTensionZoukaritsu.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenTensionZoukaritsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenTensionZoukaritsu.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenTensionZoukaritsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenTensionZoukaritsu.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenTensionZoukaritsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenTensionZoukaritsu.Height = 0.2!
        Me.txtHikisenTensionZoukaritsu.Left = 9.05!
        Me.txtHikisenTensionZoukaritsu.Name = "txtHikisenTensionZoukaritsu"
        Me.txtHikisenTensionZoukaritsu.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenTensionZoukaritsu.Text = "―――"
        Me.txtHikisenTensionZoukaritsu.Top = 2.225!
        Me.txtHikisenTensionZoukaritsu.Visible = False
        Me.txtHikisenTensionZoukaritsu.Width = 0.9!
        '
        'txtHikisenIniTension
        '
        Me.txtHikisenIniTension.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHikisenIniTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenIniTension.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHikisenIniTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenIniTension.Border.RightColor = System.Drawing.Color.Black
        Me.txtHikisenIniTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenIniTension.Border.TopColor = System.Drawing.Color.Black
        Me.txtHikisenIniTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHikisenIniTension.Height = 0.2!
        Me.txtHikisenIniTension.Left = 9.95!
        Me.txtHikisenIniTension.Name = "txtHikisenIniTension"
        Me.txtHikisenIniTension.Style = "text-align: center; white-space: nowrap; "
        Me.txtHikisenIniTension.Text = "―――"
        Me.txtHikisenIniTension.Top = 2.225!
        Me.txtHikisenIniTension.Visible = False
        Me.txtHikisenIniTension.Width = 0.95!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 0!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = ""
        Me.TextBox10.Text = "■ 施 工 条 件"
        Me.TextBox10.Top = 2.5625!
        Me.TextBox10.Width = 2.5625!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Height = 0.4!
        Me.TextBox6.Left = 0.9!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox6.Text = "吊金車重量"
        Me.TextBox6.Top = 2.8125!
        Me.TextBox6.Width = 1.2!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Height = 0.4!
        Me.TextBox8.Left = 2.1!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox8.Text = "吊金車断面積"
        Me.TextBox8.Top = 2.8125!
        Me.TextBox8.Width = 1.2!
        '
        'txtTsurikinWeight
        '
        Me.txtTsurikinWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsurikinWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsurikinWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsurikinWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsurikinWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinWeight.Height = 0.2!
        Me.txtTsurikinWeight.Left = 0.9!
        Me.txtTsurikinWeight.Name = "txtTsurikinWeight"
        Me.txtTsurikinWeight.Style = "text-align: center; white-space: nowrap; "
        Me.txtTsurikinWeight.Text = "@ [ kg ]"
        Me.txtTsurikinWeight.Top = 3.2125!
        Me.txtTsurikinWeight.Width = 1.2!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Height = 0.4!
        Me.TextBox12.Left = 3.3!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox12.Text = "支持器(金車)重量"
        Me.TextBox12.Top = 2.8125!
        Me.TextBox12.Width = 1.4!
        '
        'txtColumn1FEWeight
        '
        Me.txtColumn1FEWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtColumn1FEWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumn1FEWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtColumn1FEWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumn1FEWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtColumn1FEWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumn1FEWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtColumn1FEWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumn1FEWeight.Height = 0.2!
        Me.txtColumn1FEWeight.Left = 4.7!
        Me.txtColumn1FEWeight.Name = "txtColumn1FEWeight"
        Me.txtColumn1FEWeight.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtColumn1FEWeight.Text = "先端の重量"
        Me.txtColumn1FEWeight.Top = 2.8125!
        Me.txtColumn1FEWeight.Width = 3.3!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Height = 0.2!
        Me.TextBox18.Left = 6.2!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox18.Text = "そ　の　他"
        Me.TextBox18.Top = 3.0125!
        Me.TextBox18.Width = 0.9!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Height = 0.2!
        Me.TextBox19.Left = 7.1!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox19.Text = "合　計"
        Me.TextBox19.Top = 3.0125!
        Me.TextBox19.Width = 0.9!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox21.Height = 0.4!
        Me.TextBox21.Left = 8!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox21.Text = "吊金車間隔"
        Me.TextBox21.Top = 2.8125!
        Me.TextBox21.Width = 1.2!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox22.Height = 0.4!
        Me.TextBox22.Left = 9.2!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox22.Text = "最大支持点張力"
        Me.TextBox22.Top = 2.8125!
        Me.TextBox22.Width = 1.7!
        '
        'txtColumn2FEWeight
        '
        Me.txtColumn2FEWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtColumn2FEWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumn2FEWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtColumn2FEWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumn2FEWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtColumn2FEWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumn2FEWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtColumn2FEWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtColumn2FEWeight.Height = 0.2!
        Me.txtColumn2FEWeight.Left = 4.7!
        Me.txtColumn2FEWeight.Name = "txtColumn2FEWeight"
        Me.txtColumn2FEWeight.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtColumn2FEWeight.Text = "自　走　器"
        Me.txtColumn2FEWeight.Top = 3.0125!
        Me.txtColumn2FEWeight.Width = 1.5!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox24.Height = 0.4!
        Me.TextBox24.Left = 0!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox24.Text = "項　目"
        Me.TextBox24.Top = 2.8125!
        Me.TextBox24.Width = 0.9!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox25.Height = 0.2!
        Me.TextBox25.Left = 0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox25.Text = "入 力 値"
        Me.TextBox25.Top = 3.2125!
        Me.TextBox25.Width = 0.9!
        '
        'txtTsurikinDanmenseki
        '
        Me.txtTsurikinDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsurikinDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsurikinDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsurikinDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsurikinDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinDanmenseki.Height = 0.2!
        Me.txtTsurikinDanmenseki.Left = 2.1!
        Me.txtTsurikinDanmenseki.Name = "txtTsurikinDanmenseki"
        Me.txtTsurikinDanmenseki.Style = "text-align: center; white-space: nowrap; "
        Me.txtTsurikinDanmenseki.Text = "@ [ m² ]"
        Me.txtTsurikinDanmenseki.Top = 3.2125!
        Me.txtTsurikinDanmenseki.Width = 1.2!
        '
        'txtShijikiWeight
        '
        Me.txtShijikiWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijikiWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijikiWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijikiWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijikiWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijikiWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijikiWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijikiWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShijikiWeight.Height = 0.2!
        Me.txtShijikiWeight.Left = 3.3!
        Me.txtShijikiWeight.Name = "txtShijikiWeight"
        Me.txtShijikiWeight.Style = "text-align: center; white-space: nowrap; "
        Me.txtShijikiWeight.Text = "@ [ kg ]"
        Me.txtShijikiWeight.Top = 3.2125!
        Me.txtShijikiWeight.Width = 1.4!
        '
        'txtFEWeight
        '
        Me.txtFEWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFEWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFEWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtFEWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtFEWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeight.Height = 0.2!
        Me.txtFEWeight.Left = 4.7!
        Me.txtFEWeight.Name = "txtFEWeight"
        Me.txtFEWeight.Style = "text-align: center; white-space: nowrap; "
        Me.txtFEWeight.Text = "@ [ kg ]"
        Me.txtFEWeight.Top = 3.2125!
        Me.txtFEWeight.Width = 1.5!
        '
        'txtFEWeightOther
        '
        Me.txtFEWeightOther.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFEWeightOther.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeightOther.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFEWeightOther.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeightOther.Border.RightColor = System.Drawing.Color.Black
        Me.txtFEWeightOther.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeightOther.Border.TopColor = System.Drawing.Color.Black
        Me.txtFEWeightOther.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeightOther.Height = 0.2!
        Me.txtFEWeightOther.Left = 6.2!
        Me.txtFEWeightOther.Name = "txtFEWeightOther"
        Me.txtFEWeightOther.Style = "text-align: center; white-space: nowrap; "
        Me.txtFEWeightOther.Text = "@ [ kg ]"
        Me.txtFEWeightOther.Top = 3.2125!
        Me.txtFEWeightOther.Width = 0.9!
        '
        'txtFEWeightAll
        '
        Me.txtFEWeightAll.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFEWeightAll.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeightAll.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFEWeightAll.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeightAll.Border.RightColor = System.Drawing.Color.Black
        Me.txtFEWeightAll.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeightAll.Border.TopColor = System.Drawing.Color.Black
        Me.txtFEWeightAll.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFEWeightAll.Height = 0.2!
        Me.txtFEWeightAll.Left = 7.1!
        Me.txtFEWeightAll.Name = "txtFEWeightAll"
        Me.txtFEWeightAll.Style = "text-align: center; white-space: nowrap; "
        Me.txtFEWeightAll.Text = "@ [ kg ]"
        Me.txtFEWeightAll.Top = 3.2125!
        Me.txtFEWeightAll.Width = 0.9!
        '
        'txtTsurikinSpace
        '
        Me.txtTsurikinSpace.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsurikinSpace.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinSpace.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsurikinSpace.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinSpace.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsurikinSpace.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinSpace.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsurikinSpace.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTsurikinSpace.Height = 0.2!
        Me.txtTsurikinSpace.Left = 8!
        Me.txtTsurikinSpace.Name = "txtTsurikinSpace"
        Me.txtTsurikinSpace.Style = "text-align: center; white-space: nowrap; "
        Me.txtTsurikinSpace.Text = "@ [ m ]"
        Me.txtTsurikinSpace.Top = 3.2125!
        Me.txtTsurikinSpace.Width = 1.2!
        '
        'txtMaxShijiTension
        '
        Me.txtMaxShijiTension.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMaxShijiTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMaxShijiTension.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMaxShijiTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMaxShijiTension.Border.RightColor = System.Drawing.Color.Black
        Me.txtMaxShijiTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMaxShijiTension.Border.TopColor = System.Drawing.Color.Black
        Me.txtMaxShijiTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMaxShijiTension.Height = 0.2!
        Me.txtMaxShijiTension.Left = 9.2!
        Me.txtMaxShijiTension.Name = "txtMaxShijiTension"
        Me.txtMaxShijiTension.Style = "text-align: center; white-space: nowrap; "
        Me.txtMaxShijiTension.Text = "@1 [ @2 ]"
        Me.txtMaxShijiTension.Top = 3.2125!
        Me.txtMaxShijiTension.Width = 1.7!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'ARptR02Input
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.7874016!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 2" & _
                    "04; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRowHuzokusen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRowHikisen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenRD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenRD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeRD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenRD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColumnSetsudanKajyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColumnDanseiKeisuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColumnIniTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenChokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenSetsudanKajyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenDanseiKeisuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenTensionZoukaritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijisenIniTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenChokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenSetsudanKajyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenDanseiKeisuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenTensionZoukaritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHuzokusenIniTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeChokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeSetsudanKajyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeDanseiKeisuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeTensionZoukaritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuRopeIniTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenChokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenSetsudanKajyuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenDanseiKeisuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenTensionZoukaritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikisenIniTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsurikinWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColumn1FEWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColumn2FEWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsurikinDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijikiWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFEWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFEWeightOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFEWeightAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsurikinSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxShijiTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
