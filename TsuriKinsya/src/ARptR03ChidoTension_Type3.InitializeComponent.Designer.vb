Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Active Reports コンポーネントで必要です。
    '変更するには、デザイナ（拡張子.rpx）を使用してください。
    'コード エディタを使用して、修正しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptR03ChidoTension_Type3))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtJyoutaiNo1 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition1 = New DataDynamics.ActiveReports.TextBox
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
        Me.Line9 = New DataDynamics.ActiveReports.Line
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
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo21 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo2 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition2 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa23 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa26 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa28 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa29 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa32 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa33 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa34 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa35 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa37 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa38 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa39 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox56 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb23 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb26 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb28 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb29 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb32 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb33 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb34 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb35 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb37 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb38 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb39 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox79 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo21 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo23 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo26 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo28 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo29 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo32 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo33 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo34 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo35 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo37 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo38 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo39 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox100 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip21 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip22 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip23 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip24 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip25 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip26 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip27 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip28 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip29 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip30 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip31 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip32 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip33 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip34 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip35 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip36 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip37 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip38 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip39 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox121 = New DataDynamics.ActiveReports.TextBox
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.txtR22 = New DataDynamics.ActiveReports.TextBox
        Me.txtR23 = New DataDynamics.ActiveReports.TextBox
        Me.txtR24 = New DataDynamics.ActiveReports.TextBox
        Me.txtR25 = New DataDynamics.ActiveReports.TextBox
        Me.txtR26 = New DataDynamics.ActiveReports.TextBox
        Me.txtR27 = New DataDynamics.ActiveReports.TextBox
        Me.txtR28 = New DataDynamics.ActiveReports.TextBox
        Me.txtR29 = New DataDynamics.ActiveReports.TextBox
        Me.txtR30 = New DataDynamics.ActiveReports.TextBox
        Me.txtR31 = New DataDynamics.ActiveReports.TextBox
        Me.txtR32 = New DataDynamics.ActiveReports.TextBox
        Me.txtR33 = New DataDynamics.ActiveReports.TextBox
        Me.txtR34 = New DataDynamics.ActiveReports.TextBox
        Me.txtR35 = New DataDynamics.ActiveReports.TextBox
        Me.txtR36 = New DataDynamics.ActiveReports.TextBox
        Me.txtR37 = New DataDynamics.ActiveReports.TextBox
        Me.txtR38 = New DataDynamics.ActiveReports.TextBox
        Me.txtR39 = New DataDynamics.ActiveReports.TextBox
        Me.txtR40 = New DataDynamics.ActiveReports.TextBox
        Me.txtR41 = New DataDynamics.ActiveReports.TextBox
        Me.txtR42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox144 = New DataDynamics.ActiveReports.TextBox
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
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.TextBox163 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo42 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo3 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition3 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa43 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa44 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa45 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa46 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa47 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa48 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa49 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa50 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa51 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa52 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa53 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa54 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa55 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa56 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa57 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa58 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa59 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa60 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa61 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa62 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsa63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb43 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb44 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb45 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb46 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb47 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb48 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb49 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb50 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb51 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb52 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb53 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb54 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb55 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb56 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb57 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb58 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb59 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb60 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb61 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb62 = New DataDynamics.ActiveReports.TextBox
        Me.txtTsb63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo42 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo43 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo44 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo45 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo46 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo47 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo48 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo49 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo50 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo51 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo52 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo53 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo54 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo55 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo56 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo57 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo58 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo59 = New DataDynamics.ActiveReports.TextBox
        Me.txtTo60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox80 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip41 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip42 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip43 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip44 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip45 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip46 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip47 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip48 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip49 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip50 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip51 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip52 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip53 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip54 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip55 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip56 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip57 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip58 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip59 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox102 = New DataDynamics.ActiveReports.TextBox
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.txtR43 = New DataDynamics.ActiveReports.TextBox
        Me.txtR44 = New DataDynamics.ActiveReports.TextBox
        Me.txtR45 = New DataDynamics.ActiveReports.TextBox
        Me.txtR46 = New DataDynamics.ActiveReports.TextBox
        Me.txtR47 = New DataDynamics.ActiveReports.TextBox
        Me.txtR48 = New DataDynamics.ActiveReports.TextBox
        Me.txtR49 = New DataDynamics.ActiveReports.TextBox
        Me.txtR50 = New DataDynamics.ActiveReports.TextBox
        Me.txtR51 = New DataDynamics.ActiveReports.TextBox
        Me.txtR52 = New DataDynamics.ActiveReports.TextBox
        Me.txtR53 = New DataDynamics.ActiveReports.TextBox
        Me.txtR54 = New DataDynamics.ActiveReports.TextBox
        Me.txtR55 = New DataDynamics.ActiveReports.TextBox
        Me.txtR56 = New DataDynamics.ActiveReports.TextBox
        Me.txtR57 = New DataDynamics.ActiveReports.TextBox
        Me.txtR58 = New DataDynamics.ActiveReports.TextBox
        Me.txtR59 = New DataDynamics.ActiveReports.TextBox
        Me.txtR60 = New DataDynamics.ActiveReports.TextBox
        Me.txtR61 = New DataDynamics.ActiveReports.TextBox
        Me.txtR62 = New DataDynamics.ActiveReports.TextBox
        Me.txtR63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox125 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo43 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo44 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo45 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo46 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo47 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo48 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo49 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo50 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo51 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo52 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo53 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo54 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo55 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo56 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo57 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo58 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo59 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo60 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.TextBox146 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo61 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo62 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo63 = New DataDynamics.ActiveReports.TextBox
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
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.txtDipMax21 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax22 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax23 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax24 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax25 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax26 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax27 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax28 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax29 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax30 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax31 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax32 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax33 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax34 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax35 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax36 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax37 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax38 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax39 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox186 = New DataDynamics.ActiveReports.TextBox
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.txtLmax21 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax22 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax23 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax24 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax25 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax26 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax27 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax28 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax29 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax30 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax31 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax32 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax33 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax34 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax35 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax36 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax37 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax38 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax39 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox207 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox225 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF39 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF42 = New DataDynamics.ActiveReports.TextBox
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.txtDipMax41 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax42 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax43 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax44 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax45 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax46 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax47 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax48 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax49 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax50 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax51 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax52 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax53 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax54 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax55 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax56 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax57 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax58 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax59 = New DataDynamics.ActiveReports.TextBox
        Me.txtDipMax60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.txtLmax41 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax42 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax43 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax44 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax45 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax46 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax47 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax48 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax49 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax50 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax51 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax52 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax53 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax54 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax55 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax56 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax57 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax58 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax59 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF43 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF44 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF45 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF46 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF47 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF48 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF49 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF50 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF51 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF52 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF53 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF54 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF55 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF56 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF57 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF58 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF59 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox74 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF60 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF61 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF62 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF63 = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsa42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsb42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip36, System.ComponentModel.ISupportInitialize).BeginInit()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
    End Sub

End Class
