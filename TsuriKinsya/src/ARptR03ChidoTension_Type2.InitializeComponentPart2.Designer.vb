Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo1, Me.txtPosition1, Me.txtTsa01, Me.txtTsa02, Me.txtTsa03, Me.txtTsa04, Me.txtTsa05, Me.txtTsa06, Me.txtTsa07, Me.txtTsa08, Me.txtTsa09, Me.txtTsa10, Me.txtTsa11, Me.txtTsa12, Me.txtTsa13, Me.txtTsa14, Me.txtTsa15, Me.txtTsa16, Me.txtTsa17, Me.txtTsa18, Me.txtTsa19, Me.txtTsa20, Me.txtTsa21, Me.TextBox22, Me.txtTsb01, Me.txtTsb02, Me.txtTsb03, Me.txtTsb04, Me.txtTsb05, Me.txtTsb06, Me.txtTsb07, Me.txtTsb08, Me.txtTsb09, Me.txtTsb10, Me.txtTsb11, Me.txtTsb12, Me.txtTsb13, Me.txtTsb14, Me.txtTsb15, Me.txtTsb16, Me.txtTsb17, Me.txtTsb18, Me.txtTsb19, Me.txtTsb20, Me.txtTsb21, Me.TextBox44, Me.txtTo01, Me.txtTo02, Me.txtTo03, Me.txtTo04, Me.txtTo05, Me.txtTo06, Me.txtTo07, Me.txtTo08, Me.txtTo09, Me.txtTo10, Me.txtTo11, Me.txtTo12, Me.txtTo13, Me.txtTo14, Me.txtTo15, Me.txtTo16, Me.txtTo17, Me.txtTo18, Me.txtTo19, Me.txtTo20, Me.TextBox45, Me.txtDip01, Me.txtDip02, Me.txtDip03, Me.txtDip04, Me.txtDip05, Me.txtDip06, Me.txtDip07, Me.txtDip08, Me.txtDip09, Me.txtDip10, Me.txtDip11, Me.txtDip12, Me.txtDip13, Me.txtDip14, Me.txtDip15, Me.txtDip16, Me.txtDip17, Me.txtDip18, Me.txtDip19, Me.txtDip20, Me.TextBox66, Me.Line8, Me.txtR01, Me.txtR02, Me.txtR03, Me.txtR04, Me.txtR05, Me.txtR06, Me.txtR07, Me.txtR08, Me.txtR09, Me.txtR10, Me.txtR11, Me.txtR12, Me.txtR13, Me.txtR14, Me.txtR15, Me.txtR16, Me.txtR17, Me.txtR18, Me.txtR19, Me.txtR20, Me.txtR21, Me.TextBox30, Me.Line9, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line10, Me.TextBox24, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtTsa22, Me.txtTsa23, Me.txtTsa24, Me.txtTsa25, Me.txtTsa26, Me.txtTsa27, Me.txtTsa28, Me.txtTsa29, Me.txtTsa30, Me.txtTsa31, Me.txtTsa32, Me.txtTsa33, Me.txtTsa34, Me.txtTsa35, Me.txtTsa36, Me.txtTsa37, Me.txtTsa38, Me.txtTsa39, Me.txtTsa40, Me.txtTsa41, Me.txtTsa42, Me.TextBox56, Me.txtTsb22, Me.txtTsb23, Me.txtTsb24, Me.txtTsb25, Me.txtTsb26, Me.txtTsb27, Me.txtTsb28, Me.txtTsb29, Me.txtTsb30, Me.txtTsb31, Me.txtTsb32, Me.txtTsb33, Me.txtTsb34, Me.txtTsb35, Me.txtTsb36, Me.txtTsb37, Me.txtTsb38, Me.txtTsb39, Me.txtTsb40, Me.txtTsb41, Me.txtTsb42, Me.TextBox79, Me.txtTo21, Me.txtTo22, Me.txtTo23, Me.txtTo24, Me.txtTo25, Me.txtTo26, Me.txtTo27, Me.txtTo28, Me.txtTo29, Me.txtTo30, Me.txtTo31, Me.txtTo32, Me.txtTo33, Me.txtTo34, Me.txtTo35, Me.txtTo36, Me.txtTo37, Me.txtTo38, Me.txtTo39, Me.txtTo40, Me.TextBox100, Me.txtDip21, Me.txtDip22, Me.txtDip23, Me.txtDip24, Me.txtDip25, Me.txtDip26, Me.txtDip27, Me.txtDip28, Me.txtDip29, Me.txtDip30, Me.txtDip31, Me.txtDip32, Me.txtDip33, Me.txtDip34, Me.txtDip35, Me.txtDip36, Me.txtDip37, Me.txtDip38, Me.txtDip39, Me.txtDip40, Me.TextBox121, Me.Line11, Me.txtR22, Me.txtR23, Me.txtR24, Me.txtR25, Me.txtR26, Me.txtR27, Me.txtR28, Me.txtR29, Me.txtR30, Me.txtR31, Me.txtR32, Me.txtR33, Me.txtR34, Me.txtR35, Me.txtR36, Me.txtR37, Me.txtR38, Me.txtR39, Me.txtR40, Me.txtR41, Me.txtR42, Me.TextBox144, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.Line13, Me.TextBox163, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42})
        Me.Detail.Height = 2.479167!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtJyoutaiNo1
        '
        Me.txtJyoutaiNo1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo1.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo1.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo1.Height = 0.1496063!
        Me.txtJyoutaiNo1.Left = 0!
        Me.txtJyoutaiNo1.Name = "txtJyoutaiNo1"
        Me.txtJyoutaiNo1.Style = "text-align: center; white-space: nowrap; "
        Me.txtJyoutaiNo1.Text = "(@)"
        Me.txtJyoutaiNo1.Top = 0.4375!
        Me.txtJyoutaiNo1.Width = 0.472441!
        '
        'txtPosition1
        '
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
        Me.txtPosition1.Top = 0.4375!
        Me.txtPosition1.Width = 10.26378!
        '
        'txtTsa01
        '
        Me.txtTsa01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa01.Height = 0.1496063!
        Me.txtTsa01.Left = 0.6041667!
        Me.txtTsa01.Name = "txtTsa01"
        Me.txtTsa01.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa01.Text = Nothing
        Me.txtTsa01.Top = 0.5810696!
        Me.txtTsa01.Width = 0.472441!
        '
        'txtTsa02
        '
        Me.txtTsa02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa02.Height = 0.1496063!
        Me.txtTsa02.Left = 1.09375!
        Me.txtTsa02.Name = "txtTsa02"
        Me.txtTsa02.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa02.Text = Nothing
        Me.txtTsa02.Top = 0.5810696!
        Me.txtTsa02.Width = 0.472441!
        '
        'txtTsa03
        '
        Me.txtTsa03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa03.Height = 0.1496063!
        Me.txtTsa03.Left = 1.583333!
        Me.txtTsa03.Name = "txtTsa03"
        Me.txtTsa03.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa03.Text = Nothing
        Me.txtTsa03.Top = 0.5810696!
        Me.txtTsa03.Width = 0.472441!
        '
        'txtTsa04
        '
        Me.txtTsa04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa04.Height = 0.1496063!
        Me.txtTsa04.Left = 2.072917!
        Me.txtTsa04.Name = "txtTsa04"
        Me.txtTsa04.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa04.Text = Nothing
        Me.txtTsa04.Top = 0.5810696!
        Me.txtTsa04.Width = 0.472441!
        '
        'txtTsa05
        '
        Me.txtTsa05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa05.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa05.Height = 0.1496063!
        Me.txtTsa05.Left = 2.5625!
        Me.txtTsa05.Name = "txtTsa05"
        Me.txtTsa05.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa05.Text = Nothing
        Me.txtTsa05.Top = 0.5810696!
        Me.txtTsa05.Width = 0.472441!
        '
        'txtTsa06
        '
        Me.txtTsa06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa06.Height = 0.1496063!
        Me.txtTsa06.Left = 3.052083!
        Me.txtTsa06.Name = "txtTsa06"
        Me.txtTsa06.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa06.Text = Nothing
        Me.txtTsa06.Top = 0.5810696!
        Me.txtTsa06.Width = 0.472441!
        '
        'txtTsa07
        '
        Me.txtTsa07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa07.Height = 0.1496063!
        Me.txtTsa07.Left = 3.541667!
        Me.txtTsa07.Name = "txtTsa07"
        Me.txtTsa07.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa07.Text = Nothing
        Me.txtTsa07.Top = 0.5810696!
        Me.txtTsa07.Width = 0.472441!
        '
        'txtTsa08
        '
        Me.txtTsa08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa08.Height = 0.1496063!
        Me.txtTsa08.Left = 4.03125!
        Me.txtTsa08.Name = "txtTsa08"
        Me.txtTsa08.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa08.Text = Nothing
        Me.txtTsa08.Top = 0.5810696!
        Me.txtTsa08.Width = 0.472441!
        '
        'txtTsa09
        '
        Me.txtTsa09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa09.Height = 0.1496063!
        Me.txtTsa09.Left = 4.520833!
        Me.txtTsa09.Name = "txtTsa09"
        Me.txtTsa09.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa09.Text = Nothing
        Me.txtTsa09.Top = 0.5810696!
        Me.txtTsa09.Width = 0.472441!
        '
        'txtTsa10
        '
        Me.txtTsa10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa10.Height = 0.1496063!
        Me.txtTsa10.Left = 5.010417!
        Me.txtTsa10.Name = "txtTsa10"
        Me.txtTsa10.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa10.Text = Nothing
        Me.txtTsa10.Top = 0.5810696!
        Me.txtTsa10.Width = 0.472441!
        '
        'txtTsa11
        '
        Me.txtTsa11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa11.Height = 0.1496063!
        Me.txtTsa11.Left = 5.5!
        Me.txtTsa11.Name = "txtTsa11"
        Me.txtTsa11.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa11.Text = Nothing
        Me.txtTsa11.Top = 0.5810696!
        Me.txtTsa11.Width = 0.472441!
        '
        'txtTsa12
        '
        Me.txtTsa12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa12.Height = 0.1496063!
        Me.txtTsa12.Left = 5.989583!
        Me.txtTsa12.Name = "txtTsa12"
        Me.txtTsa12.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa12.Text = Nothing
        Me.txtTsa12.Top = 0.5810696!
        Me.txtTsa12.Width = 0.472441!
        '
        'txtTsa13
        '
        Me.txtTsa13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa13.Height = 0.1496063!
        Me.txtTsa13.Left = 6.479167!
        Me.txtTsa13.Name = "txtTsa13"
        Me.txtTsa13.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa13.Text = Nothing
        Me.txtTsa13.Top = 0.5810696!
        Me.txtTsa13.Width = 0.472441!
        '
        'txtTsa14
        '
        Me.txtTsa14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa14.Height = 0.1496063!
        Me.txtTsa14.Left = 6.96875!
        Me.txtTsa14.Name = "txtTsa14"
        Me.txtTsa14.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa14.Text = Nothing
        Me.txtTsa14.Top = 0.5810696!
        Me.txtTsa14.Width = 0.472441!
        '
        'txtTsa15
        '
        Me.txtTsa15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa15.Height = 0.1496063!
        Me.txtTsa15.Left = 7.458333!
        Me.txtTsa15.Name = "txtTsa15"
        Me.txtTsa15.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa15.Text = Nothing
        Me.txtTsa15.Top = 0.5810696!
        Me.txtTsa15.Width = 0.472441!
        '
        'txtTsa16
        '
        Me.txtTsa16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa16.Height = 0.1496063!
        Me.txtTsa16.Left = 7.947917!
        Me.txtTsa16.Name = "txtTsa16"
        Me.txtTsa16.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa16.Text = Nothing
        Me.txtTsa16.Top = 0.5810696!
        Me.txtTsa16.Width = 0.472441!
        '
        'txtTsa17
        '
        Me.txtTsa17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa17.Height = 0.1496063!
        Me.txtTsa17.Left = 8.4375!
        Me.txtTsa17.Name = "txtTsa17"
        Me.txtTsa17.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa17.Text = Nothing
        Me.txtTsa17.Top = 0.5810696!
        Me.txtTsa17.Width = 0.472441!
        '
        'txtTsa18
        '
        Me.txtTsa18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa18.Height = 0.1496063!
        Me.txtTsa18.Left = 8.927083!
        Me.txtTsa18.Name = "txtTsa18"
        Me.txtTsa18.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa18.Text = Nothing
        Me.txtTsa18.Top = 0.5810696!
        Me.txtTsa18.Width = 0.472441!
        '
        'txtTsa19
        '
        Me.txtTsa19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa19.Height = 0.1496063!
        Me.txtTsa19.Left = 9.416667!
        Me.txtTsa19.Name = "txtTsa19"
        Me.txtTsa19.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa19.Text = Nothing
        Me.txtTsa19.Top = 0.5810696!
        Me.txtTsa19.Width = 0.472441!
        '
        'txtTsa20
        '
        Me.txtTsa20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa20.Height = 0.1496063!
        Me.txtTsa20.Left = 9.90625!
        Me.txtTsa20.Name = "txtTsa20"
        Me.txtTsa20.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa20.Text = Nothing
        Me.txtTsa20.Top = 0.5810696!
        Me.txtTsa20.Width = 0.472441!
        '
        'txtTsa21
        '
        Me.txtTsa21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa21.Height = 0.1496063!
        Me.txtTsa21.Left = 10.39583!
        Me.txtTsa21.Name = "txtTsa21"
        Me.txtTsa21.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa21.Text = Nothing
        Me.txtTsa21.Top = 0.5810696!
        Me.txtTsa21.Width = 0.472441!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Height = 0.1496063!
        Me.TextBox22.Left = 0!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox22.Text = "Tsa"
        Me.TextBox22.Top = 0.5810696!
        Me.TextBox22.Width = 0.472441!
        '
        'txtTsb01
        '
        Me.txtTsb01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb01.Height = 0.1496063!
        Me.txtTsb01.Left = 0.6041667!
        Me.txtTsb01.Name = "txtTsb01"
        Me.txtTsb01.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb01.Text = Nothing
        Me.txtTsb01.Top = 0.732759!
        Me.txtTsb01.Width = 0.472441!
        '
        'txtTsb02
        '
        Me.txtTsb02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb02.Height = 0.1496063!
        Me.txtTsb02.Left = 1.09375!
        Me.txtTsb02.Name = "txtTsb02"
        Me.txtTsb02.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb02.Text = Nothing
        Me.txtTsb02.Top = 0.732759!
        Me.txtTsb02.Width = 0.472441!
        '
        'txtTsb03
        '
        Me.txtTsb03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb03.Height = 0.1496063!
        Me.txtTsb03.Left = 1.583333!
        Me.txtTsb03.Name = "txtTsb03"
        Me.txtTsb03.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb03.Text = Nothing
        Me.txtTsb03.Top = 0.732759!
        Me.txtTsb03.Width = 0.472441!
        '
        'txtTsb04
        '
        Me.txtTsb04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb04.Height = 0.1496063!
        Me.txtTsb04.Left = 2.072917!
        Me.txtTsb04.Name = "txtTsb04"
        Me.txtTsb04.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb04.Text = Nothing
        Me.txtTsb04.Top = 0.732759!
        Me.txtTsb04.Width = 0.472441!
        '
        'txtTsb05
        '
        Me.txtTsb05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
