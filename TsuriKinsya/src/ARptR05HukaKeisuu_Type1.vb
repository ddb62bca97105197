' Fills a load-coefficient report with one detail record per stage, Rows.Count + 1 records in all.
' The constructor reads the input data, calculation results and tower table from the shared main
' form instance, and picks the direction for the current stage. ReportStart then sets the header
' text, builds the column labels through MakeTNo and stretches txtPosition across the used tower
' columns. Each FetchData call writes the coefficients for one stage. _fetchCount is kept between
' calls and serves as the stage index.
Option Strict Off
Option Explicit On

''' <summary>
''' 負荷係数計算書(延線鉄塔基数 1～19、鉄塔番号 21 列まで)
''' </summary>
Partial Public Class ARptR05HukaKeisuu_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバー変数宣言"
    Private _IstFrmRMain As FrmRMain
    Private _IstInputData As Cls.ClsDataRenzoku
    Private _IstCalcR As Cls.ClsCalcR
    Private _AryTNo As ArrayList
    Private _dtEnsen As DataTable
    Private _dtHukaKeisuu As DataTable
    ''' <summary>
    ''' Direction of the current stage. If J01_jyoutai matches none of the three cases, it stays at
    ''' 0.
    ''' </summary>
    Private _Houkou As Integer
    Private _dlgWait As dlgWait
    ''' <summary>
    ''' Stage index for FetchData. It also selects the column read from _dtHukaKeisuu.
    ''' </summary>
    Private _fetchCount As Integer = 0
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
        _dtHukaKeisuu = _IstCalcR.DtHukaKeisuu

        '位置（方向）
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai '金車展開（点検）
                _Houkou = _IstInputData.TTS03_TenkaiHoukou
            Case ParamJyoutai.Ensen '延線（点検）
                _Houkou = _IstInputData.ENS03_EnsenHoukou
            Case ParamJyoutai.Kaisyuu '金車回収（点検）
                _Houkou = _IstInputData.TKS03_KaisyuuHoukou
        End Select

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
    Private Sub ARptR05HukaKeisuu_Type1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ''プログレスダイアログに番号を渡す（メインとスレッドが違う為）
        If _dlgWait IsNot Nothing Then
            ' FetchData reports stages 1-based, from 1 to Rows.Count + 1, so the progress maximum
            ' is that last number.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1
        End If

        '＜時間の設定＞
        Me.txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn

        '<状態のタイトル>
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai '金車展開（点検）
                Me.txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"
            Case ParamJyoutai.Ensen '延線（点検）
                Me.txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString & ") ← "
                Me.txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString & ") 延 線 時 >>"
            Case ParamJyoutai.Kaisyuu '金車回収（点検）
                Me.txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"
        End Select

        '埋め込み文字(線路名・延線鉄塔基数)
        Me.txtLineNameTCount.Text = Me.txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)

        '鉄塔番号を作成する
        Call MakeTNo()

        ' Any nonzero direction right-aligns the position text.
        If _Houkou <> 0 Then
            Me.txtPosition.RightToLeft = True
        End If

        '1基目の鉄塔から最後の鉄塔までの幅を算出
        Dim txtTNoFirst As DataDynamics.ActiveReports.TextBox
        Dim txtTNoLast As DataDynamics.ActiveReports.TextBox
        txtTNoFirst = GroupHeader2.Controls("txtTNo01")
        ' The box name comes from the label count, so MakeTNo must run first. For example, 5 rows
        ' give 6 labels, so this looks up txtTNo06, and a box of that name must exist.
        txtTNoLast = GroupHeader2.Controls("txtTNo" & String.Format("{0:00}", _AryTNo.Count))
        ' Spans from the left edge of the first tower box to the right edge of the last one.
        Me.txtPosition.Width = txtTNoLast.Location.X - txtTNoFirst.Location.X + txtTNoLast.Width

    End Sub
#End Region

#Region "鉄塔の配列作成"
    ''' <summary>
    ''' 鉄塔の配列作成
    ''' </summary>
    ''' <remarks>( D )、鉄塔番号、( E ) の順</remarks>
    Private Sub MakeTNo()
        Dim al As New ArrayList

        ' The loop runs Rows.Count + 1 times and index ii maps to row ii - 1. For 5 rows the
        ' labels are D, rows 0 to 3, then E, so the last row's tower number is never used.
        For ii As Integer = 0 To _dtEnsen.Rows.Count
            If ii = 0 Then
                al.Add("( D )")
            ElseIf ii = _dtEnsen.Rows.Count Then
                al.Add("( E )")
            Else
                al.Add(_dtEnsen.Rows(ii - 1).Item("鉄塔番号"))
            End If
        Next

        _AryTNo = al
    End Sub
#End Region

#Region "データ取得"
    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks>状態 1 つにつき 1 明細</remarks>
    Private Sub ARptR05HukaKeisuu_Type1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        '状態数分のデータがあるかチェック
        If _fetchCount < _dtEnsen.Rows.Count + 1 Then
            ' Clearing EOF keeps records coming. Once the count reaches Rows.Count + 1, EOF is
            ' left untouched and the detail section ends.
            eArgs.EOF = False

            '待機フォーム
            If _dlgWait IsNot Nothing Then
                _dlgWait.NowCount(_fetchCount + 1)
            End If

            Dim key As String
            For ii As Integer = 0 To _AryTNo.Count - 1
                key = String.Format("{0:00}", ii + 1)

                '鉄塔番号の設定
                If _fetchCount = 0 Then
                    ' Labels are written on the first record only, and the boxes keep that text
                    ' for later records.
                    DirectCast(GroupHeader2.Controls("txtTNo" & key), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(ii).ToString
                End If

                '負荷係数の設定(径間ごと)
                If ii < _dtEnsen.Rows.Count Then
                    ' Only the first Rows.Count columns get a value, taken from row ii and column
                    ' _fetchCount. The E column gets none. _dtHukaKeisuu therefore needs at least
                    ' Rows.Count rows and Rows.Count + 1 columns. {0,5} right-aligns the value to
                    ' width 5.
                    DirectCast(Detail.Controls("txtHK" & key), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtHukaKeisuu.Rows(ii).Item(_fetchCount).ToString)
                End If
            Next

            '状態ナンバー
            Me.txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"

            '位置の文字列
            Select Case _IstInputData.J01_jyoutai
                Case ParamJyoutai.Tenkai '金車展開（点検）
                    ' The position text for each stage is looked up by its zero-based index.
                    Me.txtPosition.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                Case ParamJyoutai.Ensen '延線（点検）
                    Me.txtPosition.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                Case ParamJyoutai.Kaisyuu '金車回収（点検）
                    Me.txtPosition.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
            End Select
        End If

        ' The count advances on every call, including the final one that ends the report.
        _fetchCount += 1

    End Sub
#End Region

End Class
