' Declares the fields of a designer-generated ActiveReports 3 report class: a numbered run of
' WithEvents text box controls, plus private state for the report. That state covers two form
' references, an input-data object, an R calculation object, a T№ list, several layout DataTables,
' a drawing-unit flag, a display direction and a wait dialog.
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toc

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Declaring these WithEvents lets handlers in this class attach to the text boxes with Handles
    ''' clauses. The numbering runs without a gap from 43 to 63, and TextBox74 is declared between
    ''' 59 and 60.
    ''' </summary>
    Friend WithEvents txtTNoGF43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox74 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF63 As DataDynamics.ActiveReports.TextBox

    '印刷物種類
    Private _IstFrmRMain As FrmRMain
    ''' <summary>
    ''' Both form references start as Nothing, as do the other reference fields below, until
    ''' something assigns them.
    ''' </summary>
    Private _IstFrmRsub As FrmRSub

    '入力クラス
    Private _IstInputData As Cls.ClsDataRenzoku
    'R算出クラス
    Private _IstCalcR As Cls.ClsCalcR
    '測量対象となるT№
    Private _AryTNo As System.Collections.ArrayList
    '線名マスタクラス
    Private _dtEnsen As System.Data.DataTable
    'レイアウト用
    Private _dtTsa2 As System.Data.DataTable
    ''' <summary>
    ''' These tables sit with _dtTsa2 under the layout heading. Each is Nothing until a DataTable is
    ''' assigned.
    ''' </summary>
    Private _dtTsb2 As System.Data.DataTable
    Private _dtTo2 As System.Data.DataTable
    Private _dtDip2 As System.Data.DataTable
    Private _dtR2 As System.Data.DataTable
    Private _dtD2M As System.Data.DataTable		'合計距離 SQLの1行目に持たせた
    Private _dtL2M As System.Data.DataTable		'障害物との距離の最大値 SQLの1行目に持たせた

    'キャリブレートの追加
    '◆作図単位【 True ：m単位　false ：mm単位 】
    Private _PrintTani As Boolean


    '表示方向
    Private _Houkou As Integer

    '待機画面クラス
    Private _dlgWait As dlgWait

    '取得件数

End Class
