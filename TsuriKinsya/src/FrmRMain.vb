' Designer-generated half of the FrmRMain window: it releases designer components on dispose,
' declares the custom combo boxes, text boxes and labels as event-raising fields, and holds
' private form state such as the selected line name, data tables, the input-value container passed
' to the database and the calculation object.
Imports System.ComponentModel
Imports Cls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmRMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' Components are released only on explicit disposal; when disposing is False, as from
            ' a finalizer, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so handlers in the partial class can attach through Handles clauses.
    ''' </summary>
    Friend WithEvents cmbTKS02_Huzoku As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTKS02_RenketsuRopeTensionZoukaritsu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbTKS02_Shiji As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTKS02_RenketsuRopeIniTension As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbTKS02_ShijiRD As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTKS02_ShijiDanseiKeisuu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTKS02_HuzokuTensionZoukaritsu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTKS02_ShijiTensionZoukaritsu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbTKS02_RenketsuRope As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTKS02_HuzokuIniTension As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents lblTTS02_ShijiDanseiKeisuuTani As System.Windows.Forms.Label
    Friend WithEvents lblTTS02_HuzokuIniTensionTani As System.Windows.Forms.Label
    Friend WithEvents lblTTS02_RenketsuRopeIniTensionTani As System.Windows.Forms.Label
    Friend WithEvents lblENS02_ShijiDanseiKeisuuTani As System.Windows.Forms.Label
    Friend WithEvents lblENS02_TsukeIniTensionTani As System.Windows.Forms.Label
    Friend WithEvents lblTKS02_ShijiDanseiKeisuuTani As System.Windows.Forms.Label
    Friend WithEvents lblTKS02_RenketsuRopeIniTensionTani As System.Windows.Forms.Label
    Friend WithEvents lblTKS02_HuzokuIniTensionTani As System.Windows.Forms.Label
    Friend WithEvents cmbS01EnsenArm As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents cmbS01ShijitenKouteisa As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents cmbENS02_RenketsuRopeRN As Gslsn08.Win.Forms.ComboBox_Cust

    'コントロールを識別するためのコード
    Private _ControlCode As String
    '選択された路線名
    Private _LineName As String
    '電線,送電線
    Private _dtPL As DataTable
    Private _dtWR As DataTable
    Private _dtEnsen As DataTable


    '通常ロープO,Y,S区分
    '継線ロープO,Y,S区分


    '通常ロープO,Y,S区分
    '継線ロープO,Y,S区分


    '通常ロープO,Y,S区分
    '継線ロープO,Y,S区分

    Private _IstFrmTop As FrmTop

    ''' <summary>
    ''' Shared, so one reference is held across all instances of the form.
    ''' </summary>
    Private Shared _IstFrmRMain As FrmRMain

    ''' <summary>
    ''' 入力値格納用（DBへはこの変数にて受け渡し）
    ''' </summary>
    ''' <remarks></remarks>
    Private _InputValueData As ClsDataRenzoku
    ''' <summary>
    ''' 計算クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private _IstCalcR As ClsCalcR
    ''' <summary>
    ''' ReadOnly, so it can only be set in its declaration or a constructor.
    ''' </summary>
    Private ReadOnly _FormTitle As String

#Region "定数"

    ''' <summary>
    ''' Windows message for system-menu commands such as the title-bar close button.
    ''' </summary>
    Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>
    ''' Command value carried with WM_SYSCOMMAND when the close command is chosen.
    ''' </summary>
    Const SC_CLOSE As Integer = &HF060
    ''' <summary>
    ''' WM_CLOSE (0x10), the standard message asking a window to close.
    ''' </summary>
    Const WM_CLOSE As Integer = 16

#End Region

End Class
