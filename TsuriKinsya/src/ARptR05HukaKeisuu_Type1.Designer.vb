<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR05HukaKeisuu_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' 負荷係数計算書 (鉄塔 21 列: GroupHeader2 に鉄塔番号、Detail に状態ごとの負荷係数)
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
    Friend WithEvents txtLineNameTCount As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKentouJyoutai As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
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
        Me.txtLineNameTCount = New DataDynamics.ActiveReports.TextBox
        Me.txtKentouJyoutai = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader2 = New DataDynamics.ActiveReports.GroupHeader
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.txtTNo01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo17 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo18 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo21 = New DataDynamics.ActiveReports.TextBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtJyoutaiNo = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
        Me.txtHK01 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK02 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK03 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK04 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK05 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK06 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK07 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK08 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK09 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK10 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK11 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK12 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK13 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK14 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK15 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK16 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK17 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK18 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK19 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK20 = New DataDynamics.ActiveReports.TextBox
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNoAll = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK20, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtLineNameTCount, Me.txtKentouJyoutai, Me.TextBox2})
        Me.GroupHeader1.Height = 0.6458333!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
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
        'TextBox2
        '
        Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 8.041667!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "ddo-char-set: 128; background-color: #FFC0C0; font-size: 8.25pt; "
        Me.TextBox2.Text = "※←【展開時】【延線時】【回収時】で表示が変わる"
        Me.TextBox2.Top = 0.08271816!
        Me.TextBox2.Visible = False
        Me.TextBox2.Width = 2.801099!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line3, Me.TextBox5, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21})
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
        'txtTNo01
        '
        Me.txtTNo01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo01.Text = Nothing
        Me.txtTNo01.Top = 0.02312992!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo02.Text = Nothing
        Me.txtTNo02.Top = 0.02312992!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo03.Text = Nothing
        Me.txtTNo03.Top = 0.02312992!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo04.Text = Nothing
        Me.txtTNo04.Top = 0.02312992!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo05.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo05.Text = Nothing
        Me.txtTNo05.Top = 0.02312992!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo06.Text = Nothing
        Me.txtTNo06.Top = 0.02312992!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541667!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo07.Text = Nothing
        Me.txtTNo07.Top = 0.02312992!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo08.Text = Nothing
        Me.txtTNo08.Top = 0.02312992!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo09.Text = Nothing
        Me.txtTNo09.Top = 0.02312992!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010417!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo10.Text = Nothing
        Me.txtTNo10.Top = 0.02312992!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo11.Text = Nothing
        Me.txtTNo11.Top = 0.02312992!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo12.Text = Nothing
        Me.txtTNo12.Top = 0.02312992!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479167!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo13.Text = Nothing
        Me.txtTNo13.Top = 0.02312992!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo14.Text = Nothing
        Me.txtTNo14.Top = 0.02312992!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo15.Text = Nothing
        Me.txtTNo15.Top = 0.02312992!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947917!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo16.Text = Nothing
        Me.txtTNo16.Top = 0.02312992!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.4375!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo17.Text = Nothing
        Me.txtTNo17.Top = 0.02312992!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo18.Text = Nothing
        Me.txtTNo18.Top = 0.02312992!
        Me.txtTNo18.Width = 0.472441!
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
        Me.TextBox5.Left = 0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "text-align: center; "
        Me.TextBox5.Text = "No."
        Me.TextBox5.Top = 0.02312993!
        Me.TextBox5.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416667!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo19.Text = Nothing
        Me.txtTNo19.Top = 0.02312992!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.90625!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo20.Text = Nothing
        Me.txtTNo20.Top = 0.02312992!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo21.Text = Nothing
        Me.txtTNo21.Top = 0.02312992!
        Me.txtTNo21.Width = 0.472441!
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo, Me.txtPosition, Me.txtHK01, Me.txtHK02, Me.txtHK03, Me.txtHK04, Me.txtHK05, Me.txtHK06, Me.txtHK07, Me.txtHK08, Me.txtHK09, Me.txtHK10, Me.txtHK11, Me.txtHK12, Me.txtHK13, Me.txtHK14, Me.txtHK15, Me.txtHK16, Me.txtHK17, Me.txtHK18, Me.txtHK19, Me.txtHK20, Me.Line8})
        Me.Detail.Height = 0.3958333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtJyoutaiNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtJyoutaiNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtJyoutaiNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Style = "text-align: center; white-space: nowrap; "
        Me.txtJyoutaiNo.Text = "(@)"
        Me.txtJyoutaiNo.Top = 0.04166667!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtPosition
        '
        Me.txtPosition.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPosition.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPosition.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPosition.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtPosition.CanGrow = False
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041668!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition.Text = Nothing
        Me.txtPosition.Top = 0.04166667!
        Me.txtPosition.Width = 10.26378!
        '
        'txtHK01
        '
        Me.txtHK01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK01.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK01.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK01.Height = 0.1496063!
        Me.txtHK01.Left = 0.8437502!
        Me.txtHK01.Name = "txtHK01"
        Me.txtHK01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK01.Text = Nothing
        Me.txtHK01.Top = 0.1927083!
        Me.txtHK01.Width = 0.472441!
        '
        'txtHK02
        '
        Me.txtHK02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK02.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK02.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK02.Height = 0.1496063!
        Me.txtHK02.Left = 1.333333!
        Me.txtHK02.Name = "txtHK02"
        Me.txtHK02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK02.Text = Nothing
        Me.txtHK02.Top = 0.1927083!
        Me.txtHK02.Width = 0.472441!
        '
        'txtHK03
        '
        Me.txtHK03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK03.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK03.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK03.Height = 0.1496063!
        Me.txtHK03.Left = 1.822916!
        Me.txtHK03.Name = "txtHK03"
        Me.txtHK03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK03.Text = Nothing
        Me.txtHK03.Top = 0.1927083!
        Me.txtHK03.Width = 0.472441!
        '
        'txtHK04
        '
        Me.txtHK04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK04.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK04.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK04.Height = 0.1496063!
        Me.txtHK04.Left = 2.3125!
        Me.txtHK04.Name = "txtHK04"
        Me.txtHK04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK04.Text = Nothing
        Me.txtHK04.Top = 0.1927083!
        Me.txtHK04.Width = 0.472441!
        '
        'txtHK05
        '
        Me.txtHK05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK05.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK05.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK05.Height = 0.1496063!
        Me.txtHK05.Left = 2.802083!
        Me.txtHK05.Name = "txtHK05"
        Me.txtHK05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK05.Text = Nothing
        Me.txtHK05.Top = 0.1927083!
        Me.txtHK05.Width = 0.472441!
        '
        'txtHK06
        '
        Me.txtHK06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK06.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK06.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK06.Height = 0.1496063!
        Me.txtHK06.Left = 3.291666!
        Me.txtHK06.Name = "txtHK06"
        Me.txtHK06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK06.Text = Nothing
        Me.txtHK06.Top = 0.1927083!
        Me.txtHK06.Width = 0.472441!
        '
        'txtHK07
        '
        Me.txtHK07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK07.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK07.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK07.Height = 0.1496063!
        Me.txtHK07.Left = 3.78125!
        Me.txtHK07.Name = "txtHK07"
        Me.txtHK07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK07.Text = Nothing
        Me.txtHK07.Top = 0.1927083!
        Me.txtHK07.Width = 0.472441!
        '
        'txtHK08
        '
        Me.txtHK08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK08.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK08.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK08.Height = 0.1496063!
        Me.txtHK08.Left = 4.270833!
        Me.txtHK08.Name = "txtHK08"
        Me.txtHK08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK08.Text = Nothing
        Me.txtHK08.Top = 0.1927083!
        Me.txtHK08.Width = 0.472441!
        '
        'txtHK09
        '
        Me.txtHK09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK09.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK09.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK09.Height = 0.1496063!
        Me.txtHK09.Left = 4.760416!
        Me.txtHK09.Name = "txtHK09"
        Me.txtHK09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK09.Text = Nothing
        Me.txtHK09.Top = 0.1927083!
        Me.txtHK09.Width = 0.472441!
        '
        'txtHK10
        '
        Me.txtHK10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK10.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK10.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK10.Height = 0.1496063!
        Me.txtHK10.Left = 5.25!
        Me.txtHK10.Name = "txtHK10"
        Me.txtHK10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK10.Text = Nothing
        Me.txtHK10.Top = 0.1927083!
        Me.txtHK10.Width = 0.472441!
        '
        'txtHK11
        '
        Me.txtHK11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK11.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK11.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK11.Height = 0.1496063!
        Me.txtHK11.Left = 5.739583!
        Me.txtHK11.Name = "txtHK11"
        Me.txtHK11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK11.Text = Nothing
        Me.txtHK11.Top = 0.1927083!
        Me.txtHK11.Width = 0.472441!
        '
        'txtHK12
        '
        Me.txtHK12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK12.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK12.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK12.Height = 0.1496063!
        Me.txtHK12.Left = 6.229167!
        Me.txtHK12.Name = "txtHK12"
        Me.txtHK12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK12.Text = Nothing
        Me.txtHK12.Top = 0.1927083!
        Me.txtHK12.Width = 0.472441!
        '
        'txtHK13
        '
        Me.txtHK13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK13.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK13.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK13.Height = 0.1496063!
        Me.txtHK13.Left = 6.71875!
        Me.txtHK13.Name = "txtHK13"
        Me.txtHK13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK13.Text = Nothing
        Me.txtHK13.Top = 0.1927083!
        Me.txtHK13.Width = 0.472441!
        '
        'txtHK14
        '
        Me.txtHK14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK14.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK14.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK14.Height = 0.1496063!
        Me.txtHK14.Left = 7.208333!
        Me.txtHK14.Name = "txtHK14"
        Me.txtHK14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK14.Text = Nothing
        Me.txtHK14.Top = 0.1927083!
        Me.txtHK14.Width = 0.472441!
        '
        'txtHK15
        '
        Me.txtHK15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK15.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK15.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK15.Height = 0.1496063!
        Me.txtHK15.Left = 7.697917!
        Me.txtHK15.Name = "txtHK15"
        Me.txtHK15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK15.Text = Nothing
        Me.txtHK15.Top = 0.1927083!
        Me.txtHK15.Width = 0.472441!
        '
        'txtHK16
        '
        Me.txtHK16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK16.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK16.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK16.Height = 0.1496063!
        Me.txtHK16.Left = 8.1875!
        Me.txtHK16.Name = "txtHK16"
        Me.txtHK16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK16.Text = Nothing
        Me.txtHK16.Top = 0.1927083!
        Me.txtHK16.Width = 0.472441!
        '
        'txtHK17
        '
        Me.txtHK17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK17.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK17.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK17.Height = 0.1496063!
        Me.txtHK17.Left = 8.677085!
        Me.txtHK17.Name = "txtHK17"
        Me.txtHK17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK17.Text = Nothing
        Me.txtHK17.Top = 0.1927083!
        Me.txtHK17.Width = 0.472441!
        '
        'txtHK18
        '
        Me.txtHK18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK18.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK18.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK18.Height = 0.1496063!
        Me.txtHK18.Left = 9.166668!
        Me.txtHK18.Name = "txtHK18"
        Me.txtHK18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK18.Text = Nothing
        Me.txtHK18.Top = 0.1927083!
        Me.txtHK18.Width = 0.472441!
        '
        'txtHK19
        '
        Me.txtHK19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK19.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK19.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK19.Height = 0.1496063!
        Me.txtHK19.Left = 9.656251!
        Me.txtHK19.Name = "txtHK19"
        Me.txtHK19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK19.Text = Nothing
        Me.txtHK19.Top = 0.1927083!
        Me.txtHK19.Width = 0.472441!
        '
        'txtHK20
        '
        Me.txtHK20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK20.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK20.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtHK20.Height = 0.1496063!
        Me.txtHK20.Left = 10.14583!
        Me.txtHK20.Name = "txtHK20"
        Me.txtHK20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK20.Text = Nothing
        Me.txtHK20.Top = 0.1927083!
        Me.txtHK20.Width = 0.472441!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.Black
        Me.Line8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line8.Border.LeftColor = System.Drawing.Color.Black
        Me.Line8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line8.Border.RightColor = System.Drawing.Color.Black
        Me.Line8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line8.Border.TopColor = System.Drawing.Color.Black
        Me.Line8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line8.Height = 0!
        Me.Line8.Left = 0!
        Me.Line8.LineWeight = 2!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.3479167!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 0.3479167!
        Me.Line8.Y2 = 0.3479167!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanShrink = True
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = False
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
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHK20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
