' Declares the designer half of a partial ActiveReports 3 report class: the page header, detail
' and page footer sections, the text boxes and lines placed in them, and private fields that hold
' report state. Dispose hands all cleanup to the base ActiveReport3. The Imports alias cm lets
' code in this class refer to Cls.rptCommonModule by that short name.
Imports cm = Cls.rptCommonModule
Imports Cls.Diagnostics.Debug

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR05HukaKeisuu_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'ActiveReport はコンポーネント作成サポートのため Dispose(ByVal disposing As Boolean) をオーバーライドする
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Forwards disposing unchanged to the base class, which disposes the report's components;
        ' nothing else is released here.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The sections are Private WithEvents, so handlers in this class can attach to their events
    ''' through Handles clauses. The controls below are Friend, so code anywhere in the assembly can
    ''' reach them.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents txtHK34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtTNo22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo42 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' None of these fields is initialized here, so the object references start as Nothing,
    ''' _PrintTani as False and _Houkou as 0 until they are assigned.
    ''' </summary>
    Private _IstFrmRMain As FrmRMain
    Private _IstFrmRsub As FrmRSub
    Private _IstInputData As Cls.ClsDataRenzoku
    Private _IstCalcR As Cls.ClsCalcR
    ''' <summary>
    ''' ArrayList stores its items as Object, so values read from _AryTNo need a cast to their real
    ''' type before use.
    ''' </summary>
    Private _AryTNo As ArrayList
    Private _dtEnsen As DataTable
    Private _dtHukaKeisuu As DataTable

    Private _PrintTani As Boolean
    Private _Houkou As Integer
    Private _dlgWait As dlgWait

End Class
