Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptR04VariousSituation_Type2))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtJyoutaiNo1 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition1 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia01 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia02 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia03 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia04 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia05 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia06 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia07 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia08 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia09 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia10 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia11 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia12 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia13 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia14 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia15 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia16 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia17 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia18 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia19 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia20 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib01 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib02 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib03 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib04 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib05 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib06 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib07 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib08 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib09 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib10 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib11 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib12 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib13 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib14 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib15 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib16 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib17 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib18 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib19 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib20 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.txtP01 = New DataDynamics.ActiveReports.TextBox
        Me.txtP02 = New DataDynamics.ActiveReports.TextBox
        Me.txtP03 = New DataDynamics.ActiveReports.TextBox
        Me.txtP04 = New DataDynamics.ActiveReports.TextBox
        Me.txtP05 = New DataDynamics.ActiveReports.TextBox
        Me.txtP06 = New DataDynamics.ActiveReports.TextBox
        Me.txtP07 = New DataDynamics.ActiveReports.TextBox
        Me.txtP08 = New DataDynamics.ActiveReports.TextBox
        Me.txtP09 = New DataDynamics.ActiveReports.TextBox
        Me.txtP10 = New DataDynamics.ActiveReports.TextBox
        Me.txtP11 = New DataDynamics.ActiveReports.TextBox
        Me.txtP12 = New DataDynamics.ActiveReports.TextBox
        Me.txtP13 = New DataDynamics.ActiveReports.TextBox
        Me.txtP14 = New DataDynamics.ActiveReports.TextBox
        Me.txtP15 = New DataDynamics.ActiveReports.TextBox
        Me.txtP16 = New DataDynamics.ActiveReports.TextBox
        Me.txtP17 = New DataDynamics.ActiveReports.TextBox
        Me.txtP18 = New DataDynamics.ActiveReports.TextBox
        Me.txtP19 = New DataDynamics.ActiveReports.TextBox
        Me.txtP20 = New DataDynamics.ActiveReports.TextBox
        Me.txtP21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
        Me.txtV01 = New DataDynamics.ActiveReports.TextBox
        Me.txtV02 = New DataDynamics.ActiveReports.TextBox
        Me.txtV03 = New DataDynamics.ActiveReports.TextBox
        Me.txtV04 = New DataDynamics.ActiveReports.TextBox
        Me.txtV05 = New DataDynamics.ActiveReports.TextBox
        Me.txtV06 = New DataDynamics.ActiveReports.TextBox
        Me.txtV07 = New DataDynamics.ActiveReports.TextBox
        Me.txtV08 = New DataDynamics.ActiveReports.TextBox
        Me.txtV09 = New DataDynamics.ActiveReports.TextBox
        Me.txtV10 = New DataDynamics.ActiveReports.TextBox
        Me.txtV11 = New DataDynamics.ActiveReports.TextBox
        Me.txtV12 = New DataDynamics.ActiveReports.TextBox
        Me.txtV13 = New DataDynamics.ActiveReports.TextBox
        Me.txtV14 = New DataDynamics.ActiveReports.TextBox
        Me.txtV15 = New DataDynamics.ActiveReports.TextBox
        Me.txtV16 = New DataDynamics.ActiveReports.TextBox
        Me.txtV17 = New DataDynamics.ActiveReports.TextBox
        Me.txtV18 = New DataDynamics.ActiveReports.TextBox
        Me.txtV19 = New DataDynamics.ActiveReports.TextBox
        Me.txtV20 = New DataDynamics.ActiveReports.TextBox
        Me.txtV21 = New DataDynamics.ActiveReports.TextBox
        Me.txtH01 = New DataDynamics.ActiveReports.TextBox
        Me.txtH02 = New DataDynamics.ActiveReports.TextBox
        Me.txtH03 = New DataDynamics.ActiveReports.TextBox
        Me.txtH04 = New DataDynamics.ActiveReports.TextBox
        Me.txtH05 = New DataDynamics.ActiveReports.TextBox
        Me.txtH06 = New DataDynamics.ActiveReports.TextBox
        Me.txtH07 = New DataDynamics.ActiveReports.TextBox
        Me.txtH08 = New DataDynamics.ActiveReports.TextBox
        Me.txtH09 = New DataDynamics.ActiveReports.TextBox
        Me.txtH10 = New DataDynamics.ActiveReports.TextBox
        Me.txtH11 = New DataDynamics.ActiveReports.TextBox
        Me.txtH12 = New DataDynamics.ActiveReports.TextBox
        Me.txtH13 = New DataDynamics.ActiveReports.TextBox
        Me.txtH14 = New DataDynamics.ActiveReports.TextBox
        Me.txtH15 = New DataDynamics.ActiveReports.TextBox
        Me.txtH16 = New DataDynamics.ActiveReports.TextBox
        Me.txtH17 = New DataDynamics.ActiveReports.TextBox
        Me.txtH18 = New DataDynamics.ActiveReports.TextBox
        Me.txtH19 = New DataDynamics.ActiveReports.TextBox
        Me.txtH20 = New DataDynamics.ActiveReports.TextBox
        Me.txtH21 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI01 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI02 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI03 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI04 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI05 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI06 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI07 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI08 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI09 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI10 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI11 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI12 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI13 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI14 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI15 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI16 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI17 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI18 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI19 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI20 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox74 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNoAll = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.txtLineNameTCount = New DataDynamics.ActiveReports.TextBox
        Me.txtKentouJyoutai = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.txtExplain1 = New DataDynamics.ActiveReports.TextBox
        Me.txtExplain2 = New DataDynamics.ActiveReports.TextBox
        Me.txtExplain3 = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.GroupHeader2 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.txtVMax01 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax02 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax03 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax04 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax05 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax06 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax07 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax08 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax09 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax10 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax11 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax12 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax13 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax14 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax15 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax16 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax17 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax18 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax19 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.txtPMax01 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax02 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax03 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax04 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax05 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax06 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax07 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax08 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax09 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax10 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax11 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax12 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax13 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax14 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax15 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax16 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax17 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax18 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax19 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.txtTNoGF01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF21 = New DataDynamics.ActiveReports.TextBox
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.txtFiMax01 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax02 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax03 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax04 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax05 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax06 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax07 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax08 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax09 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax10 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax11 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax12 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax13 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax14 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax15 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax16 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax17 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax18 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax19 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax21 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax21 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax21 = New DataDynamics.ActiveReports.TextBox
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
        Me.txtSia22 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia23 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia24 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia25 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia26 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia27 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia28 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia29 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia30 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia31 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia32 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia33 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia34 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia35 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia36 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia37 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia38 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia39 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia40 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia41 = New DataDynamics.ActiveReports.TextBox
        Me.txtSia42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib22 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib23 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib24 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib25 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib26 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib27 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib28 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib29 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib30 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib31 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib32 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib33 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib34 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib35 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib36 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib37 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib38 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib39 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib40 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib41 = New DataDynamics.ActiveReports.TextBox
        Me.txtSib42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox56 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.txtP22 = New DataDynamics.ActiveReports.TextBox
        Me.txtP23 = New DataDynamics.ActiveReports.TextBox
        Me.txtP24 = New DataDynamics.ActiveReports.TextBox
        Me.txtP25 = New DataDynamics.ActiveReports.TextBox
        Me.txtP26 = New DataDynamics.ActiveReports.TextBox
        Me.txtP27 = New DataDynamics.ActiveReports.TextBox
        Me.txtP28 = New DataDynamics.ActiveReports.TextBox
        Me.txtP29 = New DataDynamics.ActiveReports.TextBox
        Me.txtP30 = New DataDynamics.ActiveReports.TextBox
        Me.txtP31 = New DataDynamics.ActiveReports.TextBox
        Me.txtP32 = New DataDynamics.ActiveReports.TextBox
        Me.txtP33 = New DataDynamics.ActiveReports.TextBox
        Me.txtP34 = New DataDynamics.ActiveReports.TextBox
        Me.txtP35 = New DataDynamics.ActiveReports.TextBox
        Me.txtP36 = New DataDynamics.ActiveReports.TextBox
        Me.txtP37 = New DataDynamics.ActiveReports.TextBox
        Me.txtP38 = New DataDynamics.ActiveReports.TextBox
        Me.txtP39 = New DataDynamics.ActiveReports.TextBox
        Me.txtP40 = New DataDynamics.ActiveReports.TextBox
        Me.txtP41 = New DataDynamics.ActiveReports.TextBox
        Me.txtP42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox82 = New DataDynamics.ActiveReports.TextBox
        Me.txtV22 = New DataDynamics.ActiveReports.TextBox
        Me.txtV23 = New DataDynamics.ActiveReports.TextBox
        Me.txtV24 = New DataDynamics.ActiveReports.TextBox
        Me.txtV25 = New DataDynamics.ActiveReports.TextBox
        Me.txtV26 = New DataDynamics.ActiveReports.TextBox
        Me.txtV27 = New DataDynamics.ActiveReports.TextBox
        Me.txtV28 = New DataDynamics.ActiveReports.TextBox
        Me.txtV29 = New DataDynamics.ActiveReports.TextBox
        Me.txtV30 = New DataDynamics.ActiveReports.TextBox
        Me.txtV31 = New DataDynamics.ActiveReports.TextBox
        Me.txtV32 = New DataDynamics.ActiveReports.TextBox
        Me.txtV33 = New DataDynamics.ActiveReports.TextBox
        Me.txtV34 = New DataDynamics.ActiveReports.TextBox
        Me.txtV35 = New DataDynamics.ActiveReports.TextBox
        Me.txtV36 = New DataDynamics.ActiveReports.TextBox
        Me.txtV37 = New DataDynamics.ActiveReports.TextBox
        Me.txtV38 = New DataDynamics.ActiveReports.TextBox
        Me.txtV39 = New DataDynamics.ActiveReports.TextBox
        Me.txtV40 = New DataDynamics.ActiveReports.TextBox
        Me.txtV41 = New DataDynamics.ActiveReports.TextBox
        Me.txtV42 = New DataDynamics.ActiveReports.TextBox
        Me.txtH22 = New DataDynamics.ActiveReports.TextBox
        Me.txtH23 = New DataDynamics.ActiveReports.TextBox
        Me.txtH24 = New DataDynamics.ActiveReports.TextBox
        Me.txtH25 = New DataDynamics.ActiveReports.TextBox
        Me.txtH26 = New DataDynamics.ActiveReports.TextBox
        Me.txtH27 = New DataDynamics.ActiveReports.TextBox
        Me.txtH28 = New DataDynamics.ActiveReports.TextBox
        Me.txtH29 = New DataDynamics.ActiveReports.TextBox
        Me.txtH30 = New DataDynamics.ActiveReports.TextBox
        Me.txtH31 = New DataDynamics.ActiveReports.TextBox
        Me.txtH32 = New DataDynamics.ActiveReports.TextBox
        Me.txtH33 = New DataDynamics.ActiveReports.TextBox
        Me.txtH34 = New DataDynamics.ActiveReports.TextBox
        Me.txtH35 = New DataDynamics.ActiveReports.TextBox
        Me.txtH36 = New DataDynamics.ActiveReports.TextBox
        Me.txtH37 = New DataDynamics.ActiveReports.TextBox
        Me.txtH38 = New DataDynamics.ActiveReports.TextBox
        Me.txtH39 = New DataDynamics.ActiveReports.TextBox
        Me.txtH40 = New DataDynamics.ActiveReports.TextBox
        Me.txtH41 = New DataDynamics.ActiveReports.TextBox
        Me.txtH42 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI22 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI23 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI24 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI25 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI26 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI27 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI28 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI29 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI30 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI31 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI32 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI33 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI34 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI35 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI36 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI37 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI38 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI39 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI40 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI41 = New DataDynamics.ActiveReports.TextBox
        Me.txtFI42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox147 = New DataDynamics.ActiveReports.TextBox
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
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.TextBox166 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo42 = New DataDynamics.ActiveReports.TextBox
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.txtVMax22 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax23 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax24 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax25 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax26 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax27 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax28 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax29 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax30 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax31 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax32 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax33 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax34 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax35 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax36 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax37 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax38 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax39 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax40 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox28 = New DataDynamics.ActiveReports.TextBox
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.txtPMax22 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax23 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax24 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax25 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax26 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax27 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax28 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax29 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax30 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax31 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax32 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax33 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax34 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax35 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax36 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax37 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax38 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax39 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax40 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox54 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF23 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF26 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF28 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF29 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF32 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF33 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF34 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF35 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF37 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF38 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox77 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF39 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF42 = New DataDynamics.ActiveReports.TextBox
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.txtFiMax22 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax23 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax24 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax25 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax26 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax27 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax28 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax29 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax30 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax31 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax32 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax33 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax34 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax35 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax36 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax37 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax38 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax39 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax40 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox103 = New DataDynamics.ActiveReports.TextBox
        Me.txtVMax42 = New DataDynamics.ActiveReports.TextBox
        Me.txtPMax42 = New DataDynamics.ActiveReports.TextBox
        Me.txtFiMax42 = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFI21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVMax21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPMax21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFiMax21, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtSia22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSia42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSib42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
    End Sub

End Class
