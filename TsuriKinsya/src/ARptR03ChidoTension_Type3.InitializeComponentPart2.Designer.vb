Partial Public Class ARptR03ChidoTension_Type3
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo1, Me.txtPosition1, Me.txtTsa01, Me.txtTsa02, Me.txtTsa03, Me.txtTsa04, Me.txtTsa05, Me.txtTsa06, Me.txtTsa07, Me.txtTsa08, Me.txtTsa09, Me.txtTsa10, Me.txtTsa11, Me.txtTsa12, Me.txtTsa13, Me.txtTsa14, Me.txtTsa15, Me.txtTsa16, Me.txtTsa17, Me.txtTsa18, Me.txtTsa19, Me.txtTsa20, Me.txtTsa21, Me.TextBox22, Me.txtTsb01, Me.txtTsb02, Me.txtTsb03, Me.txtTsb04, Me.txtTsb05, Me.txtTsb06, Me.txtTsb07, Me.txtTsb08, Me.txtTsb09, Me.txtTsb10, Me.txtTsb11, Me.txtTsb12, Me.txtTsb13, Me.txtTsb14, Me.txtTsb15, Me.txtTsb16, Me.txtTsb17, Me.txtTsb18, Me.txtTsb19, Me.txtTsb20, Me.txtTsb21, Me.TextBox44, Me.txtTo01, Me.txtTo02, Me.txtTo03, Me.txtTo04, Me.txtTo05, Me.txtTo06, Me.txtTo07, Me.txtTo08, Me.txtTo09, Me.txtTo10, Me.txtTo11, Me.txtTo12, Me.txtTo13, Me.txtTo14, Me.txtTo15, Me.txtTo16, Me.txtTo17, Me.txtTo18, Me.txtTo19, Me.txtTo20, Me.TextBox45, Me.txtDip01, Me.txtDip02, Me.txtDip03, Me.txtDip04, Me.txtDip05, Me.txtDip06, Me.txtDip07, Me.txtDip08, Me.txtDip09, Me.txtDip10, Me.txtDip11, Me.txtDip12, Me.txtDip13, Me.txtDip14, Me.txtDip15, Me.txtDip16, Me.txtDip17, Me.txtDip18, Me.txtDip19, Me.txtDip20, Me.TextBox66, Me.Line8, Me.txtR01, Me.txtR02, Me.txtR03, Me.txtR04, Me.txtR05, Me.txtR06, Me.txtR07, Me.txtR08, Me.txtR09, Me.txtR10, Me.txtR11, Me.txtR12, Me.txtR13, Me.txtR14, Me.txtR15, Me.txtR16, Me.txtR17, Me.txtR18, Me.txtR19, Me.txtR20, Me.txtR21, Me.TextBox30, Me.Line9, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line10, Me.TextBox24, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtTsa22, Me.txtTsa23, Me.txtTsa24, Me.txtTsa25, Me.txtTsa26, Me.txtTsa27, Me.txtTsa28, Me.txtTsa29, Me.txtTsa30, Me.txtTsa31, Me.txtTsa32, Me.txtTsa33, Me.txtTsa34, Me.txtTsa35, Me.txtTsa36, Me.txtTsa37, Me.txtTsa38, Me.txtTsa39, Me.txtTsa40, Me.txtTsa41, Me.txtTsa42, Me.TextBox56, Me.txtTsb22, Me.txtTsb23, Me.txtTsb24, Me.txtTsb25, Me.txtTsb26, Me.txtTsb27, Me.txtTsb28, Me.txtTsb29, Me.txtTsb30, Me.txtTsb31, Me.txtTsb32, Me.txtTsb33, Me.txtTsb34, Me.txtTsb35, Me.txtTsb36, Me.txtTsb37, Me.txtTsb38, Me.txtTsb39, Me.txtTsb40, Me.txtTsb41, Me.txtTsb42, Me.TextBox79, Me.txtTo21, Me.txtTo22, Me.txtTo23, Me.txtTo24, Me.txtTo25, Me.txtTo26, Me.txtTo27, Me.txtTo28, Me.txtTo29, Me.txtTo30, Me.txtTo31, Me.txtTo32, Me.txtTo33, Me.txtTo34, Me.txtTo35, Me.txtTo36, Me.txtTo37, Me.txtTo38, Me.txtTo39, Me.txtTo40, Me.TextBox100, Me.txtDip21, Me.txtDip22, Me.txtDip23, Me.txtDip24, Me.txtDip25, Me.txtDip26, Me.txtDip27, Me.txtDip28, Me.txtDip29, Me.txtDip30, Me.txtDip31, Me.txtDip32, Me.txtDip33, Me.txtDip34, Me.txtDip35, Me.txtDip36, Me.txtDip37, Me.txtDip38, Me.txtDip39, Me.txtDip40, Me.TextBox121, Me.Line11, Me.txtR22, Me.txtR23, Me.txtR24, Me.txtR25, Me.txtR26, Me.txtR27, Me.txtR28, Me.txtR29, Me.txtR30, Me.txtR31, Me.txtR32, Me.txtR33, Me.txtR34, Me.txtR35, Me.txtR36, Me.txtR37, Me.txtR38, Me.txtR39, Me.txtR40, Me.txtR41, Me.txtR42, Me.TextBox144, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.Line13, Me.TextBox163, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.txtJyoutaiNo3, Me.txtPosition3, Me.txtTsa43, Me.txtTsa44, Me.txtTsa45, Me.txtTsa46, Me.txtTsa47, Me.txtTsa48, Me.txtTsa49, Me.txtTsa50, Me.txtTsa51, Me.txtTsa52, Me.txtTsa53, Me.txtTsa54, Me.txtTsa55, Me.txtTsa56, Me.txtTsa57, Me.txtTsa58, Me.txtTsa59, Me.txtTsa60, Me.txtTsa61, Me.txtTsa62, Me.txtTsa63, Me.TextBox31, Me.txtTsb43, Me.txtTsb44, Me.txtTsb45, Me.txtTsb46, Me.txtTsb47, Me.txtTsb48, Me.txtTsb49, Me.txtTsb50, Me.txtTsb51, Me.txtTsb52, Me.txtTsb53, Me.txtTsb54, Me.txtTsb55, Me.txtTsb56, Me.txtTsb57, Me.txtTsb58, Me.txtTsb59, Me.txtTsb60, Me.txtTsb61, Me.txtTsb62, Me.txtTsb63, Me.TextBox57, Me.txtTo41, Me.txtTo42, Me.txtTo43, Me.txtTo44, Me.txtTo45, Me.txtTo46, Me.txtTo47, Me.txtTo48, Me.txtTo49, Me.txtTo50, Me.txtTo51, Me.txtTo52, Me.txtTo53, Me.txtTo54, Me.txtTo55, Me.txtTo56, Me.txtTo57, Me.txtTo58, Me.txtTo59, Me.txtTo60, Me.TextBox80, Me.txtDip41, Me.txtDip42, Me.txtDip43, Me.txtDip44, Me.txtDip45, Me.txtDip46, Me.txtDip47, Me.txtDip48, Me.txtDip49, Me.txtDip50, Me.txtDip51, Me.txtDip52, Me.txtDip53, Me.txtDip54, Me.txtDip55, Me.txtDip56, Me.txtDip57, Me.txtDip58, Me.txtDip59, Me.txtDip60, Me.TextBox102, Me.Line2, Me.txtR43, Me.txtR44, Me.txtR45, Me.txtR46, Me.txtR47, Me.txtR48, Me.txtR49, Me.txtR50, Me.txtR51, Me.txtR52, Me.txtR53, Me.txtR54, Me.txtR55, Me.txtR56, Me.txtR57, Me.txtR58, Me.txtR59, Me.txtR60, Me.txtR61, Me.txtR62, Me.txtR63, Me.TextBox125, Me.txtTNo43, Me.txtTNo44, Me.txtTNo45, Me.txtTNo46, Me.txtTNo47, Me.txtTNo48, Me.txtTNo49, Me.txtTNo50, Me.txtTNo51, Me.txtTNo52, Me.txtTNo53, Me.txtTNo54, Me.txtTNo55, Me.txtTNo56, Me.txtTNo57, Me.txtTNo58, Me.txtTNo59, Me.txtTNo60, Me.Line3, Me.TextBox146, Me.txtTNo61, Me.txtTNo62, Me.txtTNo63})
        Me.Detail.Height = 3.583333!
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
    End Sub

End Class
