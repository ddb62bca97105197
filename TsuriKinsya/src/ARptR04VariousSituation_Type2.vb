' Declares one part of a designer-generated ActiveReports 3 report class: the text boxes and a
' line placed on the report layout, followed by private fields for references to the main form,
' sub form, input data and calculation objects, the tables it reads, a unit-printing flag, a
' direction value and a wait dialog. This part contains only declarations and no methods, so
' nothing here fills these fields or orders any calls between them. Every field starts as Nothing,
' False or 0 until other code of the class assigns it.
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports.Document

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3
    ''' <summary>
    ''' The txtPMax fields from 25 through 41 are one numbered series. Friend gives the other code
    ''' in this assembly access to the controls so it can set their values. WithEvents lets any
    ''' method in the class bind to the controls' events with a Handles clause.
    ''' </summary>
    Friend WithEvents txtPMax25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax41 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox54 is declared between the numbered series and carries no index in its name.
    ''' </summary>
    Friend WithEvents TextBox54 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtTNoGF series runs from 22 to 38 here and continues from 39 to 42 after TextBox77. The
    ''' declaration order does not follow the numbers, so code that builds these names by index is
    ''' unaffected by where each one is declared.
    ''' </summary>
    Friend WithEvents txtTNoGF22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox77 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line15 is the only Line control declared in this part; all the other controls are TextBox
    ''' instances.
    ''' </summary>
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The txtFiMax fields form a contiguous series from 22 through 41 on consecutive lines.
    ''' </summary>
    Friend WithEvents txtFiMax22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox103 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' These three fields give index 42 of the V, P and Fi max series; the P and Fi series declared
    ''' above stop at 41.
    ''' </summary>
    Friend WithEvents txtVMax42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax42 As DataDynamics.ActiveReports.TextBox

    'メインフォームクラス
    Private _IstFrmRMain As FrmRMain
    'サブフォームクラス
    Private _IstFrmRsub As FrmRSub
    '入力データクラス
    Private _IstInputData As Cls.ClsDataRenzoku
    '計算クラス
    Private _IstCalcR As Cls.ClsCalcR

    ''' <summary>
    ''' An ArrayList holds its items as Object, so every read from it needs a cast to the element's
    ''' real type. Reading it before assignment raises a NullReferenceException.
    ''' </summary>
    Private _AryTNo As ArrayList
    ''' <summary>
    ''' Each DataTable field belongs to one report instance, so separate instances do not share
    ''' table contents. Each stays Nothing until some code of the class assigns it.
    ''' </summary>
    Private _dtEnsen As DataTable
    Private _dtSia2 As DataTable
    Private _dtSib2 As DataTable
    Private _dtV2 As DataTable
    Private _dtSu2 As DataTable
    Private _dtP2  As DataTable
    Private _dtFi2 As DataTable
    Private _dtVM As DataTable
    Private _dtPM As DataTable
    Private _dtFiM As DataTable

    ''' <summary>単位を標準単位で印字するかを示すフラグ</summary>
    Private _PrintTani As Boolean

    '進行方向
    Private _Houkou As Integer

#Region " 待機用画面インスタンス "

    ''' <summary>待機用画面インスタンス</summary>
    Private _dlgWait As dlgWait

#End Region

#Region " 印刷用プロパティ "

#End Region

End Class
