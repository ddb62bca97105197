' Partial report class on ActiveReports 3, holding page header, detail and footer sections, two
' text boxes, and private fields for forms, input and calculation objects, two data tables, a unit
' flag and a direction.
Imports Cls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR05HukaKeisuu_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Hands disposal straight to the base report; this override releases none of the fields
    ''' declared here.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
#Region "ActiveReports Designer で生成されたコード"

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents txtTNo62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo63 As DataDynamics.ActiveReports.TextBox

#End Region

    '領域設定
    Dim _IstFrmRMain As FrmRMain
    Dim _IstFrmRsub As FrmRSub
    Dim _IstInputData As ClsDataRenzoku

    Dim _IstCalcR As ClsCalcR

    Dim _AryTNo As ArrayList

    Dim _dtEnsen As DataTable
    Dim _dtHukaKeisuu As DataTable

    '単位（ｍ・ｙａｒｄ）
    Dim _PrintTani As Boolean
    '方向
    Dim _Houkou As Integer

    Private _dlgWait As dlgWait

End Class
