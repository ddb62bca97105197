Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 欠落していたデザイナ コード。兄弟クラス（同じレポートの Type1/2/3、R03）の配置・書式に合わせて補ったもの。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(Me.txtP30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax42, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo1, Me.txtPosition1, Me.txtSia01, Me.txtSia02, Me.txtSia03, Me.txtSia04, Me.txtSia05, Me.txtSia06, Me.txtSia07, Me.txtSia08, Me.txtSia09, Me.txtSia10, Me.txtSia11, Me.txtSia12, Me.txtSia13, Me.txtSia14, Me.txtSia15, Me.txtSia16, Me.txtSia17, Me.txtSia18, Me.txtSia19, Me.txtSia20, Me.txtSia21, Me.TextBox22, Me.txtSib01, Me.txtSib02, Me.txtSib03, Me.txtSib04, Me.txtSib05, Me.txtSib06, Me.txtSib07, Me.txtSib08, Me.txtSib09, Me.txtSib10, Me.txtSib11, Me.txtSib12, Me.txtSib13, Me.txtSib14, Me.txtSib15, Me.txtSib16, Me.txtSib17, Me.txtSib18, Me.txtSib19, Me.txtSib20, Me.txtSib21, Me.TextBox44, Me.TextBox45, Me.TextBox66, Me.Line8, Me.txtP01, Me.txtP02, Me.txtP03, Me.txtP04, Me.txtP05, Me.txtP06, Me.txtP07, Me.txtP08, Me.txtP09, Me.txtP10, Me.txtP11, Me.txtP12, Me.txtP13, Me.txtP14, Me.txtP15, Me.txtP16, Me.txtP17, Me.txtP18, Me.txtP19, Me.txtP20, Me.txtP21, Me.TextBox30, Me.txtV01, Me.txtV02, Me.txtV03, Me.txtV04, Me.txtV05, Me.txtV06, Me.txtV07, Me.txtV08, Me.txtV09, Me.txtV10, Me.txtV11, Me.txtV12, Me.txtV13, Me.txtV14, Me.txtV15, Me.txtV16, Me.txtV17, Me.txtV18, Me.txtV19, Me.txtV20, Me.txtV21, Me.txtH01, Me.txtH02, Me.txtH03, Me.txtH04, Me.txtH05, Me.txtH06, Me.txtH07, Me.txtH08, Me.txtH09, Me.txtH10, Me.txtH11, Me.txtH12, Me.txtH13, Me.txtH14, Me.txtH15, Me.txtH16, Me.txtH17, Me.txtH18, Me.txtH19, Me.txtH20, Me.txtH21, Me.txtFI01, Me.txtFI02, Me.txtFI03, Me.txtFI04, Me.txtFI05, Me.txtFI06, Me.txtFI07, Me.txtFI08, Me.txtFI09, Me.txtFI10, Me.txtFI11, Me.txtFI12, Me.txtFI13, Me.txtFI14, Me.txtFI15, Me.txtFI16, Me.txtFI17, Me.txtFI18, Me.txtFI19, Me.txtFI20, Me.txtFI21, Me.TextBox74, Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line3, Me.TextBox5, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtSia22, Me.txtSia23, Me.txtSia24, Me.txtSia25, Me.txtSia26, Me.txtSia27, Me.txtSia28, Me.txtSia29, Me.txtSia30, Me.txtSia31, Me.txtSia32, Me.txtSia33, Me.txtSia34, Me.txtSia35, Me.txtSia36, Me.txtSia37, Me.txtSia38, Me.txtSia39, Me.txtSia40, Me.txtSia41, Me.txtSia42, Me.TextBox31, Me.txtSib22, Me.txtSib23, Me.txtSib24, Me.txtSib25, Me.txtSib26, Me.txtSib27, Me.txtSib28, Me.txtSib29, Me.txtSib30, Me.txtSib31, Me.txtSib32, Me.txtSib33, Me.txtSib34, Me.txtSib35, Me.txtSib36, Me.txtSib37, Me.txtSib38, Me.txtSib39, Me.txtSib40, Me.txtSib41, Me.txtSib42, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.Line10, Me.txtP22, Me.txtP23, Me.txtP24, Me.txtP25, Me.txtP26, Me.txtP27, Me.txtP28, Me.txtP29, Me.txtP30, Me.txtP31, Me.txtP32, Me.txtP33, Me.txtP34, Me.txtP35, Me.txtP36, Me.txtP37, Me.txtP38, Me.txtP39, Me.txtP40, Me.txtP41, Me.txtP42, Me.TextBox82, Me.txtV22, Me.txtV23, Me.txtV24, Me.txtV25, Me.txtV26, Me.txtV27, Me.txtV28, Me.txtV29, Me.txtV30, Me.txtV31, Me.txtV32, Me.txtV33, Me.txtV34, Me.txtV35, Me.txtV36, Me.txtV37, Me.txtV38, Me.txtV39, Me.txtV40, Me.txtV41, Me.txtV42, Me.txtH22, Me.txtH23, Me.txtH24, Me.txtH25, Me.txtH26, Me.txtH27, Me.txtH28, Me.txtH29, Me.txtH30, Me.txtH31, Me.txtH32, Me.txtH33, Me.txtH34, Me.txtH35, Me.txtH36, Me.txtH37, Me.txtH38, Me.txtH39, Me.txtH40, Me.txtH41, Me.txtH42, Me.txtFI22, Me.txtFI23, Me.txtFI24, Me.txtFI25, Me.txtFI26, Me.txtFI27, Me.txtFI28, Me.txtFI29, Me.txtFI30, Me.txtFI31, Me.txtFI32, Me.txtFI33, Me.txtFI34, Me.txtFI35, Me.txtFI36, Me.txtFI37, Me.txtFI38, Me.txtFI39, Me.txtFI40, Me.txtFI41, Me.txtFI42, Me.TextBox147, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.Line12, Me.TextBox166, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42})
        Me.Detail.Height = 2.697917!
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
        Me.txtJyoutaiNo1.Left = 0!
        Me.txtJyoutaiNo1.Name = "txtJyoutaiNo1"
        Me.txtJyoutaiNo1.Style = "text-align: center; white-space: nowrap; "
        Me.txtJyoutaiNo1.Text = "(@)"
        Me.txtJyoutaiNo1.Top = 0.3645833!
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
        Me.txtPosition1.Top = 0.3645833!
        Me.txtPosition1.Width = 10.26378!
        Me.txtSia01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia01.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia01.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia01.Height = 0.1496063!
        Me.txtSia01.Left = 0.6041667!
        Me.txtSia01.Name = "txtSia01"
        Me.txtSia01.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia01.Text = Nothing
        Me.txtSia01.Top = 0.508153!
        Me.txtSia01.Width = 0.472441!
        Me.txtSia02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia02.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia02.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia02.Height = 0.1496063!
        Me.txtSia02.Left = 1.09375!
        Me.txtSia02.Name = "txtSia02"
        Me.txtSia02.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia02.Text = Nothing
        Me.txtSia02.Top = 0.508153!
        Me.txtSia02.Width = 0.472441!
        Me.txtSia03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia03.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia03.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia03.Height = 0.1496063!
        Me.txtSia03.Left = 1.583333!
        Me.txtSia03.Name = "txtSia03"
        Me.txtSia03.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia03.Text = Nothing
        Me.txtSia03.Top = 0.508153!
        Me.txtSia03.Width = 0.472441!
        Me.txtSia04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia04.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia04.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia04.Height = 0.1496063!
        Me.txtSia04.Left = 2.072917!
        Me.txtSia04.Name = "txtSia04"
        Me.txtSia04.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia04.Text = Nothing
        Me.txtSia04.Top = 0.508153!
        Me.txtSia04.Width = 0.472441!
        Me.txtSia05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia05.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia05.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia05.Height = 0.1496063!
        Me.txtSia05.Left = 2.5625!
        Me.txtSia05.Name = "txtSia05"
        Me.txtSia05.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia05.Text = Nothing
        Me.txtSia05.Top = 0.508153!
        Me.txtSia05.Width = 0.472441!
        Me.txtSia06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia06.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia06.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia06.Height = 0.1496063!
        Me.txtSia06.Left = 3.052083!
        Me.txtSia06.Name = "txtSia06"
        Me.txtSia06.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia06.Text = Nothing
        Me.txtSia06.Top = 0.508153!
        Me.txtSia06.Width = 0.472441!
        Me.txtSia07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia07.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia07.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia07.Height = 0.1496063!
        Me.txtSia07.Left = 3.541667!
        Me.txtSia07.Name = "txtSia07"
        Me.txtSia07.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia07.Text = Nothing
        Me.txtSia07.Top = 0.508153!
        Me.txtSia07.Width = 0.472441!
        Me.txtSia08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia08.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia08.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia08.Height = 0.1496063!
        Me.txtSia08.Left = 4.03125!
        Me.txtSia08.Name = "txtSia08"
        Me.txtSia08.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia08.Text = Nothing
        Me.txtSia08.Top = 0.508153!
        Me.txtSia08.Width = 0.472441!
        Me.txtSia09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia09.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia09.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia09.Height = 0.1496063!
        Me.txtSia09.Left = 4.520833!
        Me.txtSia09.Name = "txtSia09"
        Me.txtSia09.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia09.Text = Nothing
        Me.txtSia09.Top = 0.508153!
        Me.txtSia09.Width = 0.472441!
        Me.txtSia10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia10.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia10.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia10.Height = 0.1496063!
        Me.txtSia10.Left = 5.010417!
        Me.txtSia10.Name = "txtSia10"
        Me.txtSia10.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia10.Text = Nothing
        Me.txtSia10.Top = 0.508153!
        Me.txtSia10.Width = 0.472441!
        Me.txtSia11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia11.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia11.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia11.Height = 0.1496063!
        Me.txtSia11.Left = 5.5!
        Me.txtSia11.Name = "txtSia11"
        Me.txtSia11.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia11.Text = Nothing
        Me.txtSia11.Top = 0.508153!
        Me.txtSia11.Width = 0.472441!
        Me.txtSia12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia12.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia12.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia12.Height = 0.1496063!
        Me.txtSia12.Left = 5.989583!
        Me.txtSia12.Name = "txtSia12"
        Me.txtSia12.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia12.Text = Nothing
        Me.txtSia12.Top = 0.508153!
        Me.txtSia12.Width = 0.472441!
        Me.txtSia13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia13.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia13.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia13.Height = 0.1496063!
        Me.txtSia13.Left = 6.479167!
        Me.txtSia13.Name = "txtSia13"
        Me.txtSia13.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia13.Text = Nothing
        Me.txtSia13.Top = 0.508153!
        Me.txtSia13.Width = 0.472441!
        Me.txtSia14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia14.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia14.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia14.Height = 0.1496063!
        Me.txtSia14.Left = 6.96875!
        Me.txtSia14.Name = "txtSia14"
        Me.txtSia14.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia14.Text = Nothing
        Me.txtSia14.Top = 0.508153!
        Me.txtSia14.Width = 0.472441!
        Me.txtSia15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia15.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia15.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia15.Height = 0.1496063!
        Me.txtSia15.Left = 7.458333!
        Me.txtSia15.Name = "txtSia15"
        Me.txtSia15.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia15.Text = Nothing
        Me.txtSia15.Top = 0.508153!
        Me.txtSia15.Width = 0.472441!
        Me.txtSia16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia16.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia16.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia16.Height = 0.1496063!
        Me.txtSia16.Left = 7.947917!
        Me.txtSia16.Name = "txtSia16"
        Me.txtSia16.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia16.Text = Nothing
        Me.txtSia16.Top = 0.508153!
        Me.txtSia16.Width = 0.472441!
        Me.txtSia17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia17.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia17.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia17.Height = 0.1496063!
        Me.txtSia17.Left = 8.4375!
        Me.txtSia17.Name = "txtSia17"
        Me.txtSia17.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia17.Text = Nothing
        Me.txtSia17.Top = 0.508153!
        Me.txtSia17.Width = 0.472441!
        Me.txtSia18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia18.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
