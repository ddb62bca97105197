' Partial ActiveReports report class whose shown part declares the page header, detail and page
' footer sections, plus state for printing input data. It keeps references to a main form, a sub
' form, a Cls.ClsDataRenzoku input object and a Cls.ClsCalcR object, along with a flag choosing
' engineering or SI units. For each line type it keeps a DataRow and a size value. Three of those
' line types also keep text forms of tension or elasticity values.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptR02Input
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "Wait用ダイアログ"
    Dim _dlgWait As dlgWait

#End Region

#Region "終了処理"

    ''' <summary>
    ''' Passes the disposing flag unchanged to ActiveReport3.Dispose; none of the fields declared in
    ''' this part are released here.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)

        'Inherits DataDynamics.ActiveReports.ActiveReport3 で自動定義される。

        'リソースの明示的なクリーンアップ
        MyBase.Dispose(disposing)
    End Sub


#End Region

#Region "Designerの設定"

    'メモ:  以下のプロシージャは、DataDynamics.ActiveReports デザイナに必要です。 
    'デザイナを使用して変更できます。  コード エディタを使用して変更しないでください。

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
#End Region

#Region "メンバー変数"
    Private _IstFrmRMain As FrmRMain
    Private _IstFrmRsub As FrmRSub
    Private _IstInputData As Cls.ClsDataRenzoku

    Private _IstCalcR As Cls.ClsCalcR

    Private _PrintTani As Boolean   'True:工業単位系で出力　False:SI単位系で出力
#End Region

#Region "宣言"

    'Dataは、データテーブルに入っているデータ列
    Private _drShijisen As DataRow
    Private _ShijisenRD As Integer      '指示線の呼び径
    Private _ShijisenDanseiKeisuu As String    '指示線の弾性係数を表す文字列
    Private _ShijisenTensionZoukaritsu As String  '指示線の張力増加率を表す文字列

    Private _drHuzokusen As DataRow
    Private _HuzokusenRD As Integer      '補助線の呼び径
    Private _HuzokusenIniTension As String    '補助線の初期張力を表す文字列
    Private _HuzokusenTensionZoukaritsu As String  '補助線の張力増加率を表す文字列

    Private _drRenketsuRope As DataRow
    Private _RenketsuRopeRN As Integer      '連結ロープの太さ
    Private _RenketsuRopeIniTension As String    '連結ロープの初期張力を表す文字列
    Private _RenketsuRopeTensionZoukaritsu As String  '連結ロープの張力増加率を表す文字列

    ''' <summary>
    ''' Unlike the other three line types, the pull line keeps only its row and nominal diameter,
    ''' with no tension strings.
    ''' </summary>
    Private _drHikisen As DataRow
    Private _HikisenRD As Integer      '引き線の呼び径

#End Region

End Class
