Partial Public Class ARptR03ChidoTension_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptR03ChidoTension_Type1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtJyoutaiNo = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa17 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb17 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo17 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip01 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip02 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip03 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip04 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip05 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip06 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip07 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip08 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip09 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip10 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip11 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip12 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip13 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip14 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip15 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip16 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip17 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip18 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip19 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.txtR01 = New DataDynamics.ActiveReports.TextBox
        Me.txtR02 = New DataDynamics.ActiveReports.TextBox
        Me.txtR03 = New DataDynamics.ActiveReports.TextBox
        Me.txtR04 = New DataDynamics.ActiveReports.TextBox
        Me.txtR05 = New DataDynamics.ActiveReports.TextBox
        Me.txtR06 = New DataDynamics.ActiveReports.TextBox
        Me.txtR07 = New DataDynamics.ActiveReports.TextBox
        Me.txtR08 = New DataDynamics.ActiveReports.TextBox
        Me.txtR09 = New DataDynamics.ActiveReports.TextBox
        Me.txtR10 = New DataDynamics.ActiveReports.TextBox
        Me.txtR11 = New DataDynamics.ActiveReports.TextBox
        Me.txtR12 = New DataDynamics.ActiveReports.TextBox
        Me.txtR13 = New DataDynamics.ActiveReports.TextBox
        Me.txtR14 = New DataDynamics.ActiveReports.TextBox
        Me.txtR15 = New DataDynamics.ActiveReports.TextBox
        Me.txtR16 = New DataDynamics.ActiveReports.TextBox
        Me.txtR17 = New DataDynamics.ActiveReports.TextBox
        Me.txtR18 = New DataDynamics.ActiveReports.TextBox
        Me.txtR19 = New DataDynamics.ActiveReports.TextBox
        Me.txtR20 = New DataDynamics.ActiveReports.TextBox
        Me.txtR21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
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
        Me.txtDipMax01 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax02 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax03 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax04 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax05 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax06 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax07 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax08 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax09 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax10 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax11 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax12 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax13 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax14 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax15 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax16 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax17 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax18 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax19 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.txtLmax01 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax02 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax03 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax04 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax05 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax06 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax07 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax08 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax09 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax10 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax11 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax12 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax13 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax14 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax15 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax16 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax17 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax18 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax19 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax20 = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExplain3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtDipMax01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDipMax20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax20, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.txtMainTitle.Left = 0.0!
        Me.txtMainTitle.Name = "txtMainTitle"
        Me.txtMainTitle.Style = "ddo-char-set: 128; font-size: 9.75pt; vertical-align: middle; "
        Me.txtMainTitle.Text = "* 吊金車による延線施工設計(連続径間) *"
        Me.txtMainTitle.Top = 0.0!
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
        Me.txtTime.Style = "ddo-char-set: 128; text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; v" & _
            "ertical-align: middle; "
        Me.txtTime.Text = "平成@@年@@月@@日"
        Me.txtTime.Top = 0.0!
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo, Me.txtPosition, Me.txtTsa01, Me.txtTsa02, Me.txtTsa03, Me.txtTsa04, Me.txtTsa05, Me.txtTsa06, Me.txtTsa07, Me.txtTsa08, Me.txtTsa09, Me.txtTsa10, Me.txtTsa11, Me.txtTsa12, Me.txtTsa13, Me.txtTsa14, Me.txtTsa15, Me.txtTsa16, Me.txtTsa17, Me.txtTsa18, Me.txtTsa19, Me.txtTsa20, Me.txtTsa21, Me.TextBox22, Me.txtTsb01, Me.txtTsb02, Me.txtTsb03, Me.txtTsb04, Me.txtTsb05, Me.txtTsb06, Me.txtTsb07, Me.txtTsb08, Me.txtTsb09, Me.txtTsb10, Me.txtTsb11, Me.txtTsb12, Me.txtTsb13, Me.txtTsb14, Me.txtTsb15, Me.txtTsb16, Me.txtTsb17, Me.txtTsb18, Me.txtTsb19, Me.txtTsb20, Me.txtTsb21, Me.TextBox44, Me.txtTo01, Me.txtTo02, Me.txtTo03, Me.txtTo04, Me.txtTo05, Me.txtTo06, Me.txtTo07, Me.txtTo08, Me.txtTo09, Me.txtTo10, Me.txtTo11, Me.txtTo12, Me.txtTo13, Me.txtTo14, Me.txtTo15, Me.txtTo16, Me.txtTo17, Me.txtTo18, Me.txtTo19, Me.txtTo20, Me.TextBox45, Me.txtDip01, Me.txtDip02, Me.txtDip03, Me.txtDip04, Me.txtDip05, Me.txtDip06, Me.txtDip07, Me.txtDip08, Me.txtDip09, Me.txtDip10, Me.txtDip11, Me.txtDip12, Me.txtDip13, Me.txtDip14, Me.txtDip15, Me.txtDip16, Me.txtDip17, Me.txtDip18, Me.txtDip19, Me.txtDip20, Me.TextBox66, Me.Line8, Me.txtR01, Me.txtR02, Me.txtR03, Me.txtR04, Me.txtR05, Me.txtR06, Me.txtR07, Me.txtR08, Me.txtR09, Me.txtR10, Me.txtR11, Me.txtR12, Me.txtR13, Me.txtR14, Me.txtR15, Me.txtR16, Me.txtR17, Me.txtR18, Me.txtR19, Me.txtR20, Me.txtR21, Me.TextBox30})
        Me.Detail.Height = 0.9791667!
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
        Me.txtJyoutaiNo.Left = 0.0!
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
        'txtTsa01
        '
        Me.txtTsa01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa01.Height = 0.1496063!
        Me.txtTsa01.Left = 0.6041667!
        Me.txtTsa01.Name = "txtTsa01"
        Me.txtTsa01.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa01.Text = Nothing
        Me.txtTsa01.Top = 0.1852363!
        Me.txtTsa01.Width = 0.472441!
        '
        'txtTsa02
        '
        Me.txtTsa02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa02.Height = 0.1496063!
        Me.txtTsa02.Left = 1.09375!
        Me.txtTsa02.Name = "txtTsa02"
        Me.txtTsa02.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa02.Text = Nothing
        Me.txtTsa02.Top = 0.1852363!
        Me.txtTsa02.Width = 0.472441!
        '
        'txtTsa03
        '
        Me.txtTsa03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa03.Height = 0.1496063!
        Me.txtTsa03.Left = 1.583333!
        Me.txtTsa03.Name = "txtTsa03"
        Me.txtTsa03.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa03.Text = Nothing
        Me.txtTsa03.Top = 0.1852363!
        Me.txtTsa03.Width = 0.472441!
        '
        'txtTsa04
        '
        Me.txtTsa04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa04.Height = 0.1496063!
        Me.txtTsa04.Left = 2.072917!
        Me.txtTsa04.Name = "txtTsa04"
        Me.txtTsa04.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa04.Text = Nothing
        Me.txtTsa04.Top = 0.1852363!
        Me.txtTsa04.Width = 0.472441!
        '
        'txtTsa05
        '
        Me.txtTsa05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa05.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa05.Height = 0.1496063!
        Me.txtTsa05.Left = 2.5625!
        Me.txtTsa05.Name = "txtTsa05"
        Me.txtTsa05.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa05.Text = Nothing
        Me.txtTsa05.Top = 0.1852363!
        Me.txtTsa05.Width = 0.472441!
        '
        'txtTsa06
        '
        Me.txtTsa06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa06.Height = 0.1496063!
        Me.txtTsa06.Left = 3.052083!
        Me.txtTsa06.Name = "txtTsa06"
        Me.txtTsa06.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa06.Text = Nothing
        Me.txtTsa06.Top = 0.1852363!
        Me.txtTsa06.Width = 0.472441!
        '
        'txtTsa07
        '
        Me.txtTsa07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa07.Height = 0.1496063!
        Me.txtTsa07.Left = 3.541667!
        Me.txtTsa07.Name = "txtTsa07"
        Me.txtTsa07.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa07.Text = Nothing
        Me.txtTsa07.Top = 0.1852363!
        Me.txtTsa07.Width = 0.472441!
        '
        'txtTsa08
        '
        Me.txtTsa08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa08.Height = 0.1496063!
        Me.txtTsa08.Left = 4.03125!
        Me.txtTsa08.Name = "txtTsa08"
        Me.txtTsa08.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa08.Text = Nothing
        Me.txtTsa08.Top = 0.1852363!
        Me.txtTsa08.Width = 0.472441!
        '
        'txtTsa09
        '
        Me.txtTsa09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa09.Height = 0.1496063!
        Me.txtTsa09.Left = 4.520833!
        Me.txtTsa09.Name = "txtTsa09"
        Me.txtTsa09.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa09.Text = Nothing
        Me.txtTsa09.Top = 0.1852363!
        Me.txtTsa09.Width = 0.472441!
        '
        'txtTsa10
        '
        Me.txtTsa10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTsa10.Height = 0.1496063!
        Me.txtTsa10.Left = 5.010417!
        Me.txtTsa10.Name = "txtTsa10"
        Me.txtTsa10.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa10.Text = Nothing
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
