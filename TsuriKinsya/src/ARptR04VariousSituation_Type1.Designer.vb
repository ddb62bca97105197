<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ARptR04VariousSituation_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "デザイナで配置されたオブジェクト"
    Friend WithEvents txtPageNoAll As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMainTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtLineNameTCount As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKentouJyoutai As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtExplain1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtExplain2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtExplain3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents GroupHeader2 As DataDynamics.ActiveReports.GroupHeader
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
    Friend WithEvents GroupFooter2 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtVMax01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtPMax01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtTNoGF01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox66 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtP01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtP21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFI21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox74 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtFiMax01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax21 As DataDynamics.ActiveReports.TextBox
#End Region

#Region "その他定義"
    Private _IstFrmRMain As FrmRMain
    Private _IstFrmRsub As FrmRSub
    Private _IstInputData As Cls.ClsDataRenzoku
    Private _IstCalcR As Cls.ClsCalcR

    Private _AryTNo As ArrayList

    'データテーブル
    Private _dtEnsen As DataTable
    Private _dtSia2 As DataTable
    Private _dtSib2 As DataTable
    Private _dtV2 As DataTable
    Private _dtSu2 As DataTable
    Private _dtP2 As DataTable
    Private _dtFi2 As DataTable
    Private _dtVM As DataTable
    Private _dtPM As DataTable
    Private _dtFiM As DataTable

    Private _PrintTani As Boolean
    Private _dlgWait As dlgWait
#End Region

End Class
