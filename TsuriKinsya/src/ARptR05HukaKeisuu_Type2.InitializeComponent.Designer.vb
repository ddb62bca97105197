Partial Public Class ARptR05HukaKeisuu_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 欠落していたデザイナ コード。兄弟クラス（同じレポートの Type1/2/3、R03）の配置・書式に合わせて補ったもの。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptR05HukaKeisuu_Type2))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtJyoutaiNo1 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition1 = New DataDynamics.ActiveReports.TextBox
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
        Me.txtJyoutaiNo2 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition2 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK21 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK22 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK23 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK24 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK25 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK26 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK27 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK28 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK29 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK30 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK31 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK32 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK33 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK34 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK35 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK36 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK37 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK38 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK39 = New DataDynamics.ActiveReports.TextBox
        Me.txtHK40 = New DataDynamics.ActiveReports.TextBox
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.txtTNo22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo23 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo26 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo28 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo29 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo32 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo33 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo34 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo35 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo37 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo38 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo39 = New DataDynamics.ActiveReports.TextBox
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo42 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNoAll = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.txtLineNameTCount = New DataDynamics.ActiveReports.TextBox
        Me.txtKentouJyoutai = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.GroupHeader2 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHK40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtMainTitle, Me.txtTime, Me.Line1})
        Me.PageHeader.Height = 0.25!
        Me.PageHeader.Name = "PageHeader"
        Me.txtMainTitle.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMainTitle.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMainTitle.Border.RightColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMainTitle.Border.TopColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtMainTitle.Height = 0.1979167!
        Me.txtMainTitle.Left = 0.0!
        Me.txtMainTitle.Name = "txtMainTitle"
        Me.txtMainTitle.Style = "ddo-char-set: 128; font-size: 9.75pt; vertical-align: middle; "
        Me.txtMainTitle.Text = "* 吊金車による延線施工設計(連続径間) *"
        Me.txtMainTitle.Top = 0.0!
        Me.txtMainTitle.Width = 4.961806!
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
        Me.txtTime.Top = 0.0!
        Me.txtTime.Width = 1.795139!
        Me.Line1.Border.BottomColor = System.Drawing.Color.Black
        Me.Line1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.LeftColor = System.Drawing.Color.Black
        Me.Line1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.RightColor = System.Drawing.Color.Black
        Me.Line1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.TopColor = System.Drawing.Color.Black
        Me.Line1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.1979167!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.1979167!
        Me.Line1.Y2 = 0.1979167!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo1, Me.txtPosition1, Me.txtHK01, Me.txtHK02, Me.txtHK03, Me.txtHK04, Me.txtHK05, Me.txtHK06, Me.txtHK07, Me.txtHK08, Me.txtHK09, Me.txtHK10, Me.txtHK11, Me.txtHK12, Me.txtHK13, Me.txtHK14, Me.txtHK15, Me.txtHK16, Me.txtHK17, Me.txtHK18, Me.txtHK19, Me.txtHK20, Me.Line8, Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line3, Me.TextBox5, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtHK21, Me.txtHK22, Me.txtHK23, Me.txtHK24, Me.txtHK25, Me.txtHK26, Me.txtHK27, Me.txtHK28, Me.txtHK29, Me.txtHK30, Me.txtHK31, Me.txtHK32, Me.txtHK33, Me.txtHK34, Me.txtHK35, Me.txtHK36, Me.txtHK37, Me.txtHK38, Me.txtHK39, Me.txtHK40, Me.Line4, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.Line5, Me.TextBox43, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42})
        Me.Detail.Height = 1.083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.txtJyoutaiNo1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo1.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo1.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo1.Height = 0.1496063!
        Me.txtJyoutaiNo1.Left = 0.0!
        Me.txtJyoutaiNo1.Name = "txtJyoutaiNo1"
        Me.txtJyoutaiNo1.Style = "text-align: center; white-space: nowrap; "
        Me.txtJyoutaiNo1.Text = "(@)"
        Me.txtJyoutaiNo1.Top = 0.2187501!
        Me.txtJyoutaiNo1.Width = 0.472441!
        Me.txtPosition1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition1.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition1.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition1.CanGrow = False
        Me.txtPosition1.Height = 0.1496063!
        Me.txtPosition1.Left = 0.6041668!
        Me.txtPosition1.Name = "txtPosition1"
        Me.txtPosition1.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition1.Text = Nothing
        Me.txtPosition1.Top = 0.2187501!
        Me.txtPosition1.Width = 10.26378!
        Me.txtHK01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK01.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK01.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK01.Height = 0.1496063!
        Me.txtHK01.Left = 0.8437502!
        Me.txtHK01.Name = "txtHK01"
        Me.txtHK01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK01.Text = Nothing
        Me.txtHK01.Top = 0.3697916!
        Me.txtHK01.Width = 0.472441!
        Me.txtHK02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK02.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK02.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK02.Height = 0.1496063!
        Me.txtHK02.Left = 1.333333!
        Me.txtHK02.Name = "txtHK02"
        Me.txtHK02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK02.Text = Nothing
        Me.txtHK02.Top = 0.3697916!
        Me.txtHK02.Width = 0.472441!
        Me.txtHK03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK03.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK03.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK03.Height = 0.1496063!
        Me.txtHK03.Left = 1.822916!
        Me.txtHK03.Name = "txtHK03"
        Me.txtHK03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK03.Text = Nothing
        Me.txtHK03.Top = 0.3697916!
        Me.txtHK03.Width = 0.472441!
        Me.txtHK04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK04.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK04.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK04.Height = 0.1496063!
        Me.txtHK04.Left = 2.3125!
        Me.txtHK04.Name = "txtHK04"
        Me.txtHK04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK04.Text = Nothing
        Me.txtHK04.Top = 0.3697916!
        Me.txtHK04.Width = 0.472441!
        Me.txtHK05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK05.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK05.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK05.Height = 0.1496063!
        Me.txtHK05.Left = 2.802083!
        Me.txtHK05.Name = "txtHK05"
        Me.txtHK05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK05.Text = Nothing
        Me.txtHK05.Top = 0.3697916!
        Me.txtHK05.Width = 0.472441!
        Me.txtHK06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK06.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK06.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK06.Height = 0.1496063!
        Me.txtHK06.Left = 3.291666!
        Me.txtHK06.Name = "txtHK06"
        Me.txtHK06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK06.Text = Nothing
        Me.txtHK06.Top = 0.3697916!
        Me.txtHK06.Width = 0.472441!
        Me.txtHK07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK07.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK07.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK07.Height = 0.1496063!
        Me.txtHK07.Left = 3.78125!
        Me.txtHK07.Name = "txtHK07"
        Me.txtHK07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK07.Text = Nothing
        Me.txtHK07.Top = 0.3697916!
        Me.txtHK07.Width = 0.472441!
        Me.txtHK08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK08.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK08.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK08.Height = 0.1496063!
        Me.txtHK08.Left = 4.270833!
        Me.txtHK08.Name = "txtHK08"
        Me.txtHK08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK08.Text = Nothing
        Me.txtHK08.Top = 0.3697916!
        Me.txtHK08.Width = 0.472441!
        Me.txtHK09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK09.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK09.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK09.Height = 0.1496063!
        Me.txtHK09.Left = 4.760416!
        Me.txtHK09.Name = "txtHK09"
        Me.txtHK09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK09.Text = Nothing
        Me.txtHK09.Top = 0.3697916!
        Me.txtHK09.Width = 0.472441!
        Me.txtHK10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK10.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK10.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK10.Height = 0.1496063!
        Me.txtHK10.Left = 5.25!
        Me.txtHK10.Name = "txtHK10"
        Me.txtHK10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK10.Text = Nothing
        Me.txtHK10.Top = 0.3697916!
        Me.txtHK10.Width = 0.472441!
        Me.txtHK11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK11.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK11.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK11.Height = 0.1496063!
        Me.txtHK11.Left = 5.739583!
        Me.txtHK11.Name = "txtHK11"
        Me.txtHK11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK11.Text = Nothing
        Me.txtHK11.Top = 0.3697916!
        Me.txtHK11.Width = 0.472441!
        Me.txtHK12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK12.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK12.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK12.Height = 0.1496063!
        Me.txtHK12.Left = 6.229167!
        Me.txtHK12.Name = "txtHK12"
        Me.txtHK12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK12.Text = Nothing
        Me.txtHK12.Top = 0.3697916!
        Me.txtHK12.Width = 0.472441!
        Me.txtHK13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK13.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK13.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK13.Height = 0.1496063!
        Me.txtHK13.Left = 6.71875!
        Me.txtHK13.Name = "txtHK13"
        Me.txtHK13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK13.Text = Nothing
        Me.txtHK13.Top = 0.3697916!
        Me.txtHK13.Width = 0.472441!
        Me.txtHK14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK14.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK14.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK14.Height = 0.1496063!
        Me.txtHK14.Left = 7.208333!
        Me.txtHK14.Name = "txtHK14"
        Me.txtHK14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK14.Text = Nothing
        Me.txtHK14.Top = 0.3697916!
        Me.txtHK14.Width = 0.472441!
        Me.txtHK15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK15.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK15.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK15.Height = 0.1496063!
        Me.txtHK15.Left = 7.697917!
        Me.txtHK15.Name = "txtHK15"
        Me.txtHK15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtHK15.Text = Nothing
        Me.txtHK15.Top = 0.3697916!
        Me.txtHK15.Width = 0.472441!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
