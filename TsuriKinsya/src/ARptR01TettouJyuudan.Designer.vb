<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR01TettouJyuudan
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' 鉄塔縦断条件 (GroupHeader2 に列見出し、Detail に 1 径間 1 行)
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupHeader2 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents GroupFooter2 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents txtMainTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtKentouJyoutai As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLineNameTCount As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtEnsenArm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShijitenKouteisa As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtTettouNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNoToNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShita1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShita2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtB As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtC As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDelta As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHoseiKouteisa As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtPageNoAll As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.txtKentouJyoutai = New DataDynamics.ActiveReports.TextBox
        Me.txtLineNameTCount = New DataDynamics.ActiveReports.TextBox
        Me.txtEnsenArm = New DataDynamics.ActiveReports.TextBox
        Me.txtShijitenKouteisa = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader2 = New DataDynamics.ActiveReports.GroupHeader
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtTettouNo = New DataDynamics.ActiveReports.TextBox
        Me.txtNoToNo = New DataDynamics.ActiveReports.TextBox
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.txtH = New DataDynamics.ActiveReports.TextBox
        Me.txtL1 = New DataDynamics.ActiveReports.TextBox
        Me.txtL2 = New DataDynamics.ActiveReports.TextBox
        Me.txtL3 = New DataDynamics.ActiveReports.TextBox
        Me.txtShita1 = New DataDynamics.ActiveReports.TextBox
        Me.txtShita2 = New DataDynamics.ActiveReports.TextBox
        Me.txtA = New DataDynamics.ActiveReports.TextBox
        Me.txtB = New DataDynamics.ActiveReports.TextBox
        Me.txtC = New DataDynamics.ActiveReports.TextBox
        Me.txtDelta = New DataDynamics.ActiveReports.TextBox
        Me.txtHoseiKouteisa = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNoAll = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnsenArm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShijitenKouteisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTettouNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoToNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShita1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShita2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDelta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoseiKouteisa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.txtMainTitle.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtMainTitle.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtMainTitle.Border.RightColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtMainTitle.Border.TopColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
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
        Me.txtTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTime.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTime.Border.RightColor = System.Drawing.Color.Black
        Me.txtTime.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTime.Border.TopColor = System.Drawing.Color.Black
        Me.txtTime.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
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
        Me.Line1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line1.Border.LeftColor = System.Drawing.Color.Black
        Me.Line1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line1.Border.RightColor = System.Drawing.Color.Black
        Me.Line1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line1.Border.TopColor = System.Drawing.Color.Black
        Me.Line1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.1979167!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.1979167!
        Me.Line1.Y2 = 0.1979167!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKentouJyoutai, Me.txtLineNameTCount, Me.txtEnsenArm, Me.txtShijitenKouteisa})
        Me.GroupHeader1.Height = 1.0625!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtKentouJyoutai
        '
        Me.txtKentouJyoutai.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtKentouJyoutai.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtKentouJyoutai.Border.RightColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtKentouJyoutai.Border.TopColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtKentouJyoutai.Height = 0.1979167!
        Me.txtKentouJyoutai.Left = 0!
        Me.txtKentouJyoutai.Name = "txtKentouJyoutai"
        Me.txtKentouJyoutai.Style = ""
        Me.txtKentouJyoutai.Text = "<< @@ 時 >>"
        Me.txtKentouJyoutai.Top = 0.06249996!
        Me.txtKentouJyoutai.Width = 8.010407!
        '
        'txtLineNameTCount
        '
        Me.txtLineNameTCount.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtLineNameTCount.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtLineNameTCount.Border.RightColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtLineNameTCount.Border.TopColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtLineNameTCount.Height = 0.1979167!
        Me.txtLineNameTCount.Left = 0!
        Me.txtLineNameTCount.Name = "txtLineNameTCount"
        Me.txtLineNameTCount.Style = ""
        Me.txtLineNameTCount.Text = "線路名：<< @1 >>　延線鉄塔基数：@2基"
        Me.txtLineNameTCount.Top = 0.4145834!
        Me.txtLineNameTCount.Width = 10.02082!
        '
        'txtEnsenArm
        '
        Me.txtEnsenArm.Border.BottomColor = System.Drawing.Color.Black
        Me.txtEnsenArm.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtEnsenArm.Border.LeftColor = System.Drawing.Color.Black
        Me.txtEnsenArm.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtEnsenArm.Border.RightColor = System.Drawing.Color.Black
        Me.txtEnsenArm.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtEnsenArm.Border.TopColor = System.Drawing.Color.Black
        Me.txtEnsenArm.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtEnsenArm.Height = 0.1979167!
        Me.txtEnsenArm.Left = 0!
        Me.txtEnsenArm.Name = "txtEnsenArm"
        Me.txtEnsenArm.Style = ""
        Me.txtEnsenArm.Text = "延線使用アーム：@@"
        Me.txtEnsenArm.Top = 0.6145834!
        Me.txtEnsenArm.Width = 10.02082!
        '
        'txtShijitenKouteisa
        '
        Me.txtShijitenKouteisa.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShijitenKouteisa.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShijitenKouteisa.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShijitenKouteisa.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShijitenKouteisa.Border.RightColor = System.Drawing.Color.Black
        Me.txtShijitenKouteisa.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShijitenKouteisa.Border.TopColor = System.Drawing.Color.Black
        Me.txtShijitenKouteisa.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShijitenKouteisa.Height = 0.1979167!
        Me.txtShijitenKouteisa.Left = 0!
        Me.txtShijitenKouteisa.Name = "txtShijitenKouteisa"
        Me.txtShijitenKouteisa.Style = ""
        Me.txtShijitenKouteisa.Text = "支持点高低差　：@@"
        Me.txtShijitenKouteisa.Top = 0.8145834!
        Me.txtShijitenKouteisa.Width = 10.02082!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.Line3})
        Me.GroupHeader2.Height = 0.25!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatStyle = DataDynamics.ActiveReports.RepeatStyle.OnPage
        '
        'Line2
        '
        Me.Line2.Border.BottomColor = System.Drawing.Color.Black
        Me.Line2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line2.Border.LeftColor = System.Drawing.Color.Black
        Me.Line2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line2.Border.RightColor = System.Drawing.Color.Black
        Me.Line2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line2.Border.TopColor = System.Drawing.Color.Black
        Me.Line2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0!
        Me.Line2.Y2 = 0!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox3.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox3.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox3.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox3.Height = 0.1574803!
        Me.TextBox3.Left = 0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "text-align: center; "
        Me.TextBox3.Text = "鉄塔番号"
        Me.TextBox3.Top = 0.02312992!
        Me.TextBox3.Width = 0.7874016!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox4.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox4.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox4.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox4.Height = 0.1574803!
        Me.TextBox4.Left = 0.7874016!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "text-align: center; "
        Me.TextBox4.Text = "鉄塔～鉄塔"
        Me.TextBox4.Top = 0.02312992!
        Me.TextBox4.Width = 1.181102!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox5.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox5.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox5.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox5.Height = 0.1574803!
        Me.TextBox5.Left = 1.968504!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "text-align: center; "
        Me.TextBox5.Text = "S[m]"
        Me.TextBox5.Top = 0.02312992!
        Me.TextBox5.Width = 0.6874016!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox6.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox6.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox6.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox6.Height = 0.1574803!
        Me.TextBox6.Left = 2.655905!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: center; "
        Me.TextBox6.Text = "H[m]"
        Me.TextBox6.Top = 0.02312992!
        Me.TextBox6.Width = 0.6874016!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox7.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox7.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox7.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox7.Height = 0.1574803!
        Me.TextBox7.Left = 3.343307!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; "
        Me.TextBox7.Text = "L1[m]"
        Me.TextBox7.Top = 0.02312992!
        Me.TextBox7.Width = 0.6692913!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox8.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox8.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox8.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox8.Height = 0.1574803!
        Me.TextBox8.Left = 4.012598!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center; "
        Me.TextBox8.Text = "L2[m]"
        Me.TextBox8.Top = 0.02312992!
        Me.TextBox8.Width = 0.6692913!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox9.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox9.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox9.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox9.Height = 0.1574803!
        Me.TextBox9.Left = 4.681889!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center; "
        Me.TextBox9.Text = "L3[m]"
        Me.TextBox9.Top = 0.02312992!
        Me.TextBox9.Width = 0.6692913!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox10.Height = 0.1574803!
        Me.TextBox10.Left = 5.351181!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "text-align: center; "
        Me.TextBox10.Text = "θ[°]"
        Me.TextBox10.Top = 0.02312992!
        Me.TextBox10.Width = 0.5905512!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox11.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox11.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox11.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox11.Height = 0.1574803!
        Me.TextBox11.Left = 5.941732!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; "
        Me.TextBox11.Text = "θ[’]"
        Me.TextBox11.Top = 0.02312992!
        Me.TextBox11.Width = 0.5905512!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox12.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox12.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox12.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox12.Height = 0.1574803!
        Me.TextBox12.Left = 6.532283!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "text-align: center; "
        Me.TextBox12.Text = "a[m]"
        Me.TextBox12.Top = 0.02312992!
        Me.TextBox12.Width = 0.7086614!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox13.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox13.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox13.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox13.Height = 0.1574803!
        Me.TextBox13.Left = 7.240945!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "text-align: center; "
        Me.TextBox13.Text = "b[m]"
        Me.TextBox13.Top = 0.02312992!
        Me.TextBox13.Width = 0.7086614!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox14.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox14.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox14.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox14.Height = 0.1574803!
        Me.TextBox14.Left = 7.949606!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "text-align: center; "
        Me.TextBox14.Text = "c[m]"
        Me.TextBox14.Top = 0.02312992!
        Me.TextBox14.Width = 0.7086614!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox15.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox15.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox15.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox15.Height = 0.1574803!
        Me.TextBox15.Left = 8.658267!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "text-align: center; "
        Me.TextBox15.Text = "δ[m]"
        Me.TextBox15.Top = 0.02312992!
        Me.TextBox15.Width = 0.7086614!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox16.Height = 0.1574803!
        Me.TextBox16.Left = 9.366929!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "text-align: center; "
        Me.TextBox16.Text = "補正支持点高低差[m]"
        Me.TextBox16.Top = 0.02312992!
        Me.TextBox16.Width = 1.534651!
        '
        'Line3
        '
        Me.Line3.Border.BottomColor = System.Drawing.Color.Black
        Me.Line3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black
        Me.Line3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line3.Border.RightColor = System.Drawing.Color.Black
        Me.Line3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line3.Border.TopColor = System.Drawing.Color.Black
        Me.Line3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.2!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.2!
        Me.Line3.Y2 = 0.2!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTettouNo, Me.txtNoToNo, Me.txtS, Me.txtH, Me.txtL1, Me.txtL2, Me.txtL3, Me.txtShita1, Me.txtShita2, Me.txtA, Me.txtB, Me.txtC, Me.txtDelta, Me.txtHoseiKouteisa})
        Me.Detail.Height = 0.2!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtTettouNo
        '
        Me.txtTettouNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTettouNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTettouNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTettouNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTettouNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtTettouNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTettouNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtTettouNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTettouNo.Height = 0.1574803!
        Me.txtTettouNo.Left = 0!
        Me.txtTettouNo.Name = "txtTettouNo"
        Me.txtTettouNo.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtTettouNo.Text = Nothing
        Me.txtTettouNo.Top = 0.02312992!
        Me.txtTettouNo.Width = 0.7874016!
        '
        'txtNoToNo
        '
        Me.txtNoToNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNoToNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtNoToNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNoToNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtNoToNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtNoToNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtNoToNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtNoToNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtNoToNo.Height = 0.1574803!
        Me.txtNoToNo.Left = 0.7874016!
        Me.txtNoToNo.Name = "txtNoToNo"
        Me.txtNoToNo.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtNoToNo.Text = Nothing
        Me.txtNoToNo.Top = 0.02312992!
        Me.txtNoToNo.Width = 1.181102!
        '
        'txtS
        '
        Me.txtS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtS.Border.RightColor = System.Drawing.Color.Black
        Me.txtS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtS.Border.TopColor = System.Drawing.Color.Black
        Me.txtS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtS.Height = 0.1574803!
        Me.txtS.Left = 1.968504!
        Me.txtS.Name = "txtS"
        Me.txtS.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtS.Text = Nothing
        Me.txtS.Top = 0.02312992!
        Me.txtS.Width = 0.6874016!
        '
        'txtH
        '
        Me.txtH.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtH.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtH.Border.RightColor = System.Drawing.Color.Black
        Me.txtH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtH.Border.TopColor = System.Drawing.Color.Black
        Me.txtH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtH.Height = 0.1574803!
        Me.txtH.Left = 2.655905!
        Me.txtH.Name = "txtH"
        Me.txtH.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtH.Text = Nothing
        Me.txtH.Top = 0.02312992!
        Me.txtH.Width = 0.6874016!
        '
        'txtL1
        '
        Me.txtL1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL1.Border.RightColor = System.Drawing.Color.Black
        Me.txtL1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL1.Border.TopColor = System.Drawing.Color.Black
        Me.txtL1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL1.Height = 0.1574803!
        Me.txtL1.Left = 3.343307!
        Me.txtL1.Name = "txtL1"
        Me.txtL1.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtL1.Text = Nothing
        Me.txtL1.Top = 0.02312992!
        Me.txtL1.Width = 0.6692913!
        '
        'txtL2
        '
        Me.txtL2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL2.Border.RightColor = System.Drawing.Color.Black
        Me.txtL2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL2.Border.TopColor = System.Drawing.Color.Black
        Me.txtL2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL2.Height = 0.1574803!
        Me.txtL2.Left = 4.012598!
        Me.txtL2.Name = "txtL2"
        Me.txtL2.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtL2.Text = Nothing
        Me.txtL2.Top = 0.02312992!
        Me.txtL2.Width = 0.6692913!
        '
        'txtL3
        '
        Me.txtL3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL3.Border.RightColor = System.Drawing.Color.Black
        Me.txtL3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL3.Border.TopColor = System.Drawing.Color.Black
        Me.txtL3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtL3.Height = 0.1574803!
        Me.txtL3.Left = 4.681889!
        Me.txtL3.Name = "txtL3"
        Me.txtL3.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtL3.Text = Nothing
        Me.txtL3.Top = 0.02312992!
        Me.txtL3.Width = 0.6692913!
        '
        'txtShita1
        '
        Me.txtShita1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShita1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShita1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShita1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShita1.Border.RightColor = System.Drawing.Color.Black
        Me.txtShita1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShita1.Border.TopColor = System.Drawing.Color.Black
        Me.txtShita1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShita1.Height = 0.1574803!
        Me.txtShita1.Left = 5.351181!
        Me.txtShita1.Name = "txtShita1"
        Me.txtShita1.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtShita1.Text = Nothing
        Me.txtShita1.Top = 0.02312992!
        Me.txtShita1.Width = 0.5905512!
        '
        'txtShita2
        '
        Me.txtShita2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShita2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShita2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShita2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShita2.Border.RightColor = System.Drawing.Color.Black
        Me.txtShita2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShita2.Border.TopColor = System.Drawing.Color.Black
        Me.txtShita2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtShita2.Height = 0.1574803!
        Me.txtShita2.Left = 5.941732!
        Me.txtShita2.Name = "txtShita2"
        Me.txtShita2.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtShita2.Text = Nothing
        Me.txtShita2.Top = 0.02312992!
        Me.txtShita2.Width = 0.5905512!
        '
        'txtA
        '
        Me.txtA.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtA.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtA.Border.RightColor = System.Drawing.Color.Black
        Me.txtA.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtA.Border.TopColor = System.Drawing.Color.Black
        Me.txtA.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtA.Height = 0.1574803!
        Me.txtA.Left = 6.532283!
        Me.txtA.Name = "txtA"
        Me.txtA.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtA.Text = Nothing
        Me.txtA.Top = 0.02312992!
        Me.txtA.Width = 0.7086614!
        '
        'txtB
        '
        Me.txtB.Border.BottomColor = System.Drawing.Color.Black
        Me.txtB.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtB.Border.LeftColor = System.Drawing.Color.Black
        Me.txtB.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtB.Border.RightColor = System.Drawing.Color.Black
        Me.txtB.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtB.Border.TopColor = System.Drawing.Color.Black
        Me.txtB.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtB.Height = 0.1574803!
        Me.txtB.Left = 7.240945!
        Me.txtB.Name = "txtB"
        Me.txtB.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtB.Text = Nothing
        Me.txtB.Top = 0.02312992!
        Me.txtB.Width = 0.7086614!
        '
        'txtC
        '
        Me.txtC.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtC.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtC.Border.RightColor = System.Drawing.Color.Black
        Me.txtC.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtC.Border.TopColor = System.Drawing.Color.Black
        Me.txtC.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtC.Height = 0.1574803!
        Me.txtC.Left = 7.949606!
        Me.txtC.Name = "txtC"
        Me.txtC.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtC.Text = Nothing
        Me.txtC.Top = 0.02312992!
        Me.txtC.Width = 0.7086614!
        '
        'txtDelta
        '
        Me.txtDelta.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDelta.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtDelta.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDelta.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtDelta.Border.RightColor = System.Drawing.Color.Black
        Me.txtDelta.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtDelta.Border.TopColor = System.Drawing.Color.Black
        Me.txtDelta.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtDelta.Height = 0.1574803!
        Me.txtDelta.Left = 8.658267!
        Me.txtDelta.Name = "txtDelta"
        Me.txtDelta.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtDelta.Text = Nothing
        Me.txtDelta.Top = 0.02312992!
        Me.txtDelta.Width = 0.7086614!
        '
        'txtHoseiKouteisa
        '
        Me.txtHoseiKouteisa.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHoseiKouteisa.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHoseiKouteisa.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHoseiKouteisa.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHoseiKouteisa.Border.RightColor = System.Drawing.Color.Black
        Me.txtHoseiKouteisa.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHoseiKouteisa.Border.TopColor = System.Drawing.Color.Black
        Me.txtHoseiKouteisa.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHoseiKouteisa.Height = 0.1574803!
        Me.txtHoseiKouteisa.Left = 9.366929!
        Me.txtHoseiKouteisa.Name = "txtHoseiKouteisa"
        Me.txtHoseiKouteisa.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHoseiKouteisa.Text = Nothing
        Me.txtHoseiKouteisa.Top = 0.02312992!
        Me.txtHoseiKouteisa.Width = 1.534651!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line4})
        Me.GroupFooter2.Height = 0.0625!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Line4
        '
        Me.Line4.Border.BottomColor = System.Drawing.Color.Black
        Me.Line4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line4.Border.LeftColor = System.Drawing.Color.Black
        Me.Line4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line4.Border.RightColor = System.Drawing.Color.Black
        Me.Line4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line4.Border.TopColor = System.Drawing.Color.Black
        Me.Line4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 2!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 0!
        Me.Line4.Y2 = 0!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNoAll, Me.txtPageNo, Me.TextBox136})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNoAll
        '
        Me.txtPageNoAll.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPageNoAll.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPageNoAll.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPageNoAll.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPageNoAll.CanGrow = False
        Me.txtPageNoAll.Height = 0.1940104!
        Me.txtPageNoAll.Left = 5.551982!
        Me.txtPageNoAll.Name = "txtPageNoAll"
        Me.txtPageNoAll.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNoAll.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNoAll.Text = "PageNo"
        Me.txtPageNoAll.Top = 0.0279948!
        Me.txtPageNoAll.Width = 1.099702!
        '
        'txtPageNo
        '
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 4.249891!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: right; vertical-align: middle; "
        Me.txtPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0279948!
        Me.txtPageNo.Width = 1.099702!
        '
        'TextBox136
        '
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 5.358522!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0279948!
        Me.TextBox136.Width = 0.1994043!
        '
        'PageSetup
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnsenArm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShijitenKouteisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTettouNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoToNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShita1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShita2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDelta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoseiKouteisa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
