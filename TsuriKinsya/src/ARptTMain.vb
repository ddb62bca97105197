' Builds the single-span report page: the constructor stores the annotation and attaches four
' sub-reports, and ReportStart later fills the time and annotation boxes. Because each sub-report
' is created in this constructor, the form values it reads are captured when this report is built,
' not when it runs.
Option Strict Off
Option Explicit On

''' <summary>
''' 吊金車による延線施工設計計算・単独径間の報告書。
''' 設計条件・仕様条件(支持線)・初期計算結果・弛度張力計算結果の副帳票を 1 ページに並べる。
''' </summary>
Partial Public Class ARptTMain
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバー変数宣言"
    ''' <summary>
    ''' 中写一式ラベル(注釈)。ページヘッダに印刷する。
    ''' </summary>
    Private _Cyusyaku As String
#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="cyusyaku">注釈</param>
    ''' <remarks>副帳票はそれぞれのコンストラクタで FrmTMain・FrmTSub の値を読む</remarks>
    Public Sub New(ByVal cyusyaku As String)
        MyBase.New()

        'この呼び出しは、ActiveReport デザイナで必要です。
        InitializeComponent()

        '注釈
        _Cyusyaku = cyusyaku

        '副帳票の設定
        Me.subSekkeiJyouken.Report = New ARptTSubSekkeiJyouken
        Me.subShijisen.Report = New ARptTSubShijisen
        Me.subSyokiKeisan.Report = New ARptTSubSyokiKeisan
        ' This sub-report's constructor reads FrmTMain.IstFrmTMain and FrmTSub.IstFrmTSub, so both
        ' forms and their calculation results must exist before this report is constructed.
        Me.subChidoTyouryokuKeisan.Report = New ARptTSubChidoTyouryokuKeisan
    End Sub

    'ActiveReport はコンポーネント一覧をオーバーライドし、後に残されているクリーンアップを実行します。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region "レポート開始"
    ''' <summary>
    ''' レポート開始
    ''' </summary>
    ''' <remarks>日付と注釈の設定</remarks>
    Private Sub ARptTMain_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '＜時間の設定＞
        Me.txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn()
        '＜注釈の設定＞
        Me.txtCyusyaku.Text = _Cyusyaku

    End Sub
#End Region

End Class
