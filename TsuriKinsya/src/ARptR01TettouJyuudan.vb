' Fills an ActiveReports report with one detail per row of the wire table. The constructor takes
' the input data, the calculation object, the wire table and the corrected support height table
' from FrmRMain's shared instance. ReportStart sets the header text and the progress maximum.
' FetchData is then called repeatedly, using _fetchCount as the next row index for both tables, so
' the height table needs at least as many rows as the wire table.
Option Strict Off
Option Explicit On

''' <summary>
''' 鉄塔縦断条件(設計条件1: 延線使用アーム、支持点高低差、径間ごとの縦断データと補正支持点高低差)
''' </summary>
Partial Public Class ARptR01TettouJyuudan
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバー変数宣言"
    Private _IstFrmRMain As FrmRMain
    Private _IstInputData As Cls.ClsDataRenzoku
    Private _IstCalcR As Cls.ClsCalcR
    Private _dtEnsen As DataTable
    Private _dtHoseiShijiKouteisa As DataTable
    Private _dlgWait As dlgWait
    ''' <summary>
    ''' Index of the next wire row to print. It starts at 0 for each instance and nothing shown
    ''' resets it.
    ''' </summary>
    Private _fetchCount As Integer = 0

    ''' <summary>
    ''' 延線使用アーム(FrmRMain の選択肢の並び)
    ''' </summary>
    Private Shared ReadOnly _EnsenArm As String() = {"GW（地線）アーム", "C1（上線）アーム", "C2（中線）アーム", "C3（下線）アーム"}
    ''' <summary>
    ''' 支持点高低差(FrmRMain の選択肢の並び)
    ''' </summary>
    Private Shared ReadOnly _ShijitenKouteisa As String() = {"GW,C1,C2(各支持点高低差)=C3(支持点高低差)", "各相単位でアーム間隔より補正"}
#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、ActiveReport デザイナで必要です。
        InitializeComponent()

        _IstFrmRMain = FrmRMain.IstFrmRMain

        '★入力情報取得
        _IstInputData = _IstFrmRMain.InputValueData
        _IstCalcR = _IstFrmRMain.IstCalcR
        'ﾃﾞｰﾀﾃｰﾌﾞﾙ取得
        _dtEnsen = _IstFrmRMain.DtEnsen
        _dtHoseiShijiKouteisa = _IstCalcR.DtHoseiShijiKouteisa

        ' This is the last dlgWait constructed, or Nothing, which is why every use below is
        ' checked.
        _dlgWait = dlgWait.IstDialogWait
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
    ''' <remarks>テキストボックスへの設定</remarks>
    Private Sub ARptR01TettouJyuudan_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ''プログレスダイアログに番号を渡す（メインとスレッドが違う為）
        If _dlgWait IsNot Nothing Then
            ' The maximum equals the row count, matching NowCount(_fetchCount + 1) in FetchData,
            ' which runs from 1 to Count.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count
        End If

        '＜時間の設定＞
        Me.txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn

        '<状態のタイトル>
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai '金車展開（点検）
                Me.txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"
            Case ParamJyoutai.Ensen '延線（点検）
                ' The pulling line and the attached line are named from the "合成種別名" field of their
                ' selected input rows.
                Me.txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString & ") ← "
                Me.txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString & ") 延 線 時 >>"
            Case ParamJyoutai.Kaisyuu '金車回収（点検）
                Me.txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"
        End Select

        '埋め込み文字(線路名・延線鉄塔基数)
        Me.txtLineNameTCount.Text = Me.txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)

        '延線使用アーム・支持点高低差
        Me.txtEnsenArm.Text = Me.txtEnsenArm.Text.Replace("@@", _EnsenArm(_IstInputData.S01_EnsenShiyouArm))
        ' The stored selections index the fixed arrays, so they must be 0 to 1 here and 0 to 3 for
        ' the arm.
        Me.txtShijitenKouteisa.Text = Me.txtShijitenKouteisa.Text.Replace("@@", _ShijitenKouteisa(_IstInputData.S01_ShijitenKouteisa))

    End Sub
#End Region

#Region "データ取得"
    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks>径間 1 つにつき 1 明細</remarks>
    Private Sub ARptR01TettouJyuudan_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        '径間数分のデータがあるかチェック
        If _fetchCount < _dtEnsen.Rows.Count Then
            ' Setting EOF to False asks for one more detail. After the last row this handler
            ' leaves EOF untouched.
            eArgs.EOF = False

            '待機フォーム
            If _dlgWait IsNot Nothing Then
                ' _fetchCount + 1 gives a step count from 1, so the bar is full on the last row.
                ' Example: with 5 rows the calls pass 1 through 5.
                _dlgWait.NowCount(_fetchCount + 1)
            End If

            With _dtEnsen.Rows(_fetchCount)
                Me.txtTettouNo.Text = .Item("鉄塔番号").ToString
                Me.txtNoToNo.Text = .Item("鉄塔～鉄塔").ToString
                Me.txtS.Text = .Item("S(m)").ToString
                Me.txtH.Text = .Item("H(m)").ToString
                Me.txtL1.Text = .Item("L1(m)").ToString
                Me.txtL2.Text = .Item("L2(m)").ToString
                Me.txtL3.Text = .Item("L38m)").ToString
                Me.txtShita1.Text = .Item("θ(°)").ToString
                Me.txtShita2.Text = .Item("θ(’)").ToString
                Me.txtA.Text = .Item("a(m)").ToString
                Me.txtB.Text = .Item("b(m)").ToString
                Me.txtC.Text = .Item("c(m)").ToString
                Me.txtDelta.Text = .Item("δ(m)").ToString
            End With

            '補正支持点高低差
            Me.txtHoseiKouteisa.Text = _dtHoseiShijiKouteisa.Rows(_fetchCount).Item("補正支持点高低差").ToString
        End If

        ' This runs on every call, even past the last row, so the index moves one row per detail.
        _fetchCount += 1

    End Sub
#End Region

End Class
