' Holds a main form's state: simulation-result tables, rows from an opened file, a shared instance
' slot, helper object references and its designer-created controls. Window-message constants serve
' the close button, and Dispose releases the designer's component container before the base form.
Imports Cls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmTMain
    Inherits System.Windows.Forms.Form

#Region "変数"

#Region ""
    ''' <summary>シミュレーション結果　作用線ローブインデックス</summary>
    ''' <remarks>ローブ個別データを取得するために使用</remarks>
    Private _dtPL As DataTable
    ''' <summary>シミュレーション結果　作用線ローチインデックス</summary>
    ''' <remarks>ローブ個別データを取得するために使用</remarks>
    Private _dtWR As DataTable
    ''' <summary>開かれたファイルの指示線WRテーブル</summary>
    Private _drOpenFileShijisenWR As DataRow
    ''' <summary>開かれたファイルの指示線PLテーブル</summary>
    Private _drOpenFileShijisenPL As DataRow
#End Region

    Private _IstFrmTop As FrmTop 'Main

#Region "インスタンス　FrmTMain"
    ''' <summary>
    ''' Shared, so one slot serves every FrmTMain instance rather than each form.
    ''' </summary>
    Private Shared _IstFrmTMain As FrmTMain
#End Region

    Private _RtxtDefaultFont As Font
    Private _InputValueData As ClsDataTandoku
    Private _IstCalcT As ClsCalcT
#Region "ファイル保存・開く時に必要"
#End Region

#Region "閉じるボタン"
    'フォームのシステムメニューの×ボタンを無効にする
    Private Const WM_CLOSE As Int32 = &H10
    ''' <summary>
    ''' A WM_SYSCOMMAND message whose command is SC_CLOSE is what Windows sends when the system-menu
    ''' or title-bar close is chosen.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Int32 = &H112
    Private Const SC_CLOSE As Int32 = &HF060
#End Region

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit dispose; it is Nothing when the
            ' designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally ensures the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents clmWRType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmWRLineType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmWRRopeKei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnTestInputWR1 As System.Windows.Forms.Button
    Friend WithEvents btnTestInputPL1 As System.Windows.Forms.Button
End Class
