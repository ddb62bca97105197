' Declares the designer-generated half of a partial ActiveReports 3 report class: the WithEvents
' text box and line controls placed on the report, and private fields for the caller forms, the
' input data object, the calculation object, a list and several data tables. No member here runs
' code. Every field starts at its default value: Nothing for object references, False for the
' Boolean and 0 for the Integer. Being Partial, the class merges these members with any other
' Partial declaration of ARptR03ChidoTension_Type2.
#Region " Imports定義 "

Imports Cls

#End Region


#Region "                     地上線試験帳票（張力）                           "

'''<summary>
''' 地上線試験帳票（張力）
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses. Assigning a
    ''' different control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents txtDipMax40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox186 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtLmax21 through txtLmax40 are twenty boxes with consecutive numeric suffixes from 21 to
    ''' 40.
    ''' </summary>
    Friend WithEvents txtLmax21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox207 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtTNoGF series runs from 22 to 38, pauses at TextBox225, and resumes from 39 to 42.
    ''' That makes twenty-one boxes in all, declared in two runs.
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
    Friend WithEvents TextBox225 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF42 As DataDynamics.ActiveReports.TextBox

#Region " コントロール変数定義 "

    ''' <summary>
    ''' Both caller-form references are Nothing until assigned, so any code that reads them before
    ''' assignment gets Nothing.
    ''' </summary>
    Private _IstFrmRMain As FrmRMain                     '呼び出し元フォーム（画面） 
    Private _IstFrmRsub As FrmRSub                       '呼び出し元フォーム（画面）＠副
    Private _IstInputData As ClsDataRenzoku              '連測データクラス

    Private _IstCalcR As ClsCalcR                        ' R計算クラス
    ''' <summary>
    ''' ArrayList stores its elements as Object, so items read from _AryTNo need a cast to their
    ''' actual type.
    ''' </summary>
    Private _AryTNo As ArrayList                         ' 鉄塔番号リスト
    Private _dtEnsen As Data.DataTable                   '線名データテーブル
    ''' <summary>
    ''' None of the data tables from _dtTsa2 through _dtL2M is created here, so each stays Nothing
    ''' until a table is assigned to it.
    ''' </summary>
    Private _dtTsa2 As Data.DataTable                    ' 送受２
    Private _dtTsb2 As Data.DataTable                    ' 受送２
    Private _dtTo2 As Data.DataTable                     ' 度
    Private _dtDip2 As Data.DataTable                    ' Dip
    Private _dtR2 As Data.DataTable                      ' R
    Private _dtD2M As DataTable                          '距離MAXデータテーブル
    Private _dtL2M As DataTable                          '長さMAXデータテーブル

    ''' <summary>
    ''' _PrintTani holds False and _Houkou holds 0 until they are set.
    ''' </summary>
    Private _PrintTani As Boolean
    Private _Houkou As Integer
    ''' <summary>
    ''' _dlgWait is only declared, so it holds no dialog instance until one is assigned.
    ''' </summary>
    Private _dlgWait As dlgWait


#End Region


End Class

#End Region
