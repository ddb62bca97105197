Partial Public Class ARptR04VariousSituation_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 欠落していたデザイナ コード。兄弟クラス（同じレポートの Type1/2/3、R03）の配置・書式に合わせて補ったもの。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptR04VariousSituation_Type1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtJyoutaiNo = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo, Me.txtPosition, Me.txtSia01, Me.txtSia02, Me.txtSia03, Me.txtSia04, Me.txtSia05, Me.txtSia06, Me.txtSia07, Me.txtSia08, Me.txtSia09, Me.txtSia10, Me.txtSia11, Me.txtSia12, Me.txtSia13, Me.txtSia14, Me.txtSia15, Me.txtSia16, Me.txtSia17, Me.txtSia18, Me.txtSia19, Me.txtSia20, Me.txtSia21, Me.TextBox22, Me.txtSib01, Me.txtSib02, Me.txtSib03, Me.txtSib04, Me.txtSib05, Me.txtSib06, Me.txtSib07, Me.txtSib08, Me.txtSib09, Me.txtSib10, Me.txtSib11, Me.txtSib12, Me.txtSib13, Me.txtSib14, Me.txtSib15, Me.txtSib16, Me.txtSib17, Me.txtSib18, Me.txtSib19, Me.txtSib20, Me.txtSib21, Me.TextBox44, Me.TextBox45, Me.TextBox66, Me.Line8, Me.txtP01, Me.txtP02, Me.txtP03, Me.txtP04, Me.txtP05, Me.txtP06, Me.txtP07, Me.txtP08, Me.txtP09, Me.txtP10, Me.txtP11, Me.txtP12, Me.txtP13, Me.txtP14, Me.txtP15, Me.txtP16, Me.txtP17, Me.txtP18, Me.txtP19, Me.txtP20, Me.txtP21, Me.TextBox30, Me.txtV01, Me.txtV02, Me.txtV03, Me.txtV04, Me.txtV05, Me.txtV06, Me.txtV07, Me.txtV08, Me.txtV09, Me.txtV10, Me.txtV11, Me.txtV12, Me.txtV13, Me.txtV14, Me.txtV15, Me.txtV16, Me.txtV17, Me.txtV18, Me.txtV19, Me.txtV20, Me.txtV21, Me.txtH01, Me.txtH02, Me.txtH03, Me.txtH04, Me.txtH05, Me.txtH06, Me.txtH07, Me.txtH08, Me.txtH09, Me.txtH10, Me.txtH11, Me.txtH12, Me.txtH13, Me.txtH14, Me.txtH15, Me.txtH16, Me.txtH17, Me.txtH18, Me.txtH19, Me.txtH20, Me.txtH21, Me.txtFI01, Me.txtFI02, Me.txtFI03, Me.txtFI04, Me.txtFI05, Me.txtFI06, Me.txtFI07, Me.txtFI08, Me.txtFI09, Me.txtFI10, Me.txtFI11, Me.txtFI12, Me.txtFI13, Me.txtFI14, Me.txtFI15, Me.txtFI16, Me.txtFI17, Me.txtFI18, Me.txtFI19, Me.txtFI20, Me.txtFI21, Me.TextBox74})
        Me.Detail.Height = 1.125!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.txtJyoutaiNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Style = "text-align: center; white-space: nowrap; "
        Me.txtJyoutaiNo.Text = "(@)"
        Me.txtJyoutaiNo.Top = 0.04166667!
        Me.txtJyoutaiNo.Width = 0.472441!
        Me.txtPosition.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.CanGrow = False
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041668!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition.Text = Nothing
        Me.txtPosition.Top = 0.04166667!
        Me.txtPosition.Width = 10.26378!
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
        Me.txtSia01.Top = 0.1852363!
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
        Me.txtSia02.Top = 0.1852363!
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
        Me.txtSia03.Top = 0.1852363!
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
        Me.txtSia04.Top = 0.1852363!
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
        Me.txtSia05.Top = 0.1852363!
        Me.txtSia05.Width = 0.472441!
        Me.txtSia06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia06.Border.RightColor = System.Drawing.Color.Black
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class
