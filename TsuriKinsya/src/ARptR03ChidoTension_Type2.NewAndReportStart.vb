' Builds the start-up state and headings of a sectioned tension report. The constructor takes the
' shared main form, sub form, input data and calculation object, fetches the tension, dip and
' tower tables in the chosen print unit, and picks the direction value for the current work state.
' At ReportStart the headings, unit and wind placeholders are filled in. The tower label list is
' built, and row 20 of three tables is duplicated so that labels and table rows stay aligned.
' Finally the position boxes are sized to span the tower columns.
Option Explicit On 

Imports Gslsn08.Sys.ConvertSn        '2009/04/01 帳票改造開発（吊金車張力計算書（２段張力以上））
Imports System.Drawing.Printing      '2008/11/04 PDF出力
Imports System.IO                    '2008/11/04 PDF出力

Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'フォーム用宣言

    '設定時引数用（WindChokkou判定用）

    '測定時基礎データ（測定時）

    Private _fetchCount As Integer = 0

    '実施単位(true=[kN]　false=[kgf])

    '測定時基礎データ（R用）

    '2009/04/15 追加
    '待機フォーム(経過状況表示)

    Public Sub New()
        MyBase.New()

        'この呼び出しはデザイナーで必要です。 
        InitializeComponent()

        'フォーム用宣言
        _IstFrmRMain = FrmRMain.IstFrmRMain         'フォームクラスの取得

        _IstFrmRsub = FrmRSub.IstFrmRSub            'フォームクラスの取得

        ' The main and sub form instances must already exist, because every later field is read
        ' through them.
        _IstInputData = _IstFrmRMain.InputValueData 'メインクラス(入力情報クラス)の取得

        _IstCalcR = _IstFrmRMain.IstCalcR

        '測定時基礎データ
        _PrintTani = _IstFrmRsub.IsPrintTani

        _dtEnsen = _IstFrmRMain.DtEnsen   '延線区間内鉄塔
        ' These tables are requested with _PrintTani, so they are already in the unit (kN or kgf)
        ' that the headings below report.
        _dtTsa2 = _IstCalcR.DtTsa2(_PrintTani)
        _dtTsb2 = _IstCalcR.DtTsb2(_PrintTani)
        _dtTo2 = _IstCalcR.DtTo2(_PrintTani)
        _dtDip2 = _IstCalcR.DtDip2(_PrintTani)
        _dtR2 = _IstCalcR.DtR2(_PrintTani)
        _dtD2M = _IstCalcR.DtD2m(_PrintTani)
        _dtL2M = _IstCalcR.DtL2m(_PrintTani)

        '風速状態(張力用)
        Select Case _IstInputData.J01_jyoutai

            ' _Houkou is only set for these three states and keeps its default otherwise;
            ' ReportStart later treats any nonzero value as a mirrored layout.
            Case ParamJyoutai.Tenkai

                '展開時
                _Houkou = _IstInputData.TTS03_TenkaiHoukou

            Case ParamJyoutai.Ensen

                '延線時
                _Houkou = _IstInputData.ENS03_EnsenHoukou

            Case ParamJyoutai.Kaisyuu

                '回収時
                _Houkou = _IstInputData.TKS03_KaisyuuHoukou

        End Select

        '2009/04/14 追加
        '待機フォームの取得
        _dlgWait = dlgWait.IstDialogWait

    End Sub

#Region "イベント"

    '2009/04/15 追加
    ''' <summary>
    ''' レポート情報取得時(ReportStart)のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ARptR03ChidoTension_Type2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim cText1 As DataDynamics.ActiveReports.TextBox       '測点　表示項目
        Dim cText2 As DataDynamics.ActiveReports.TextBox       '測点　鉄塔番号表示項目

        '待機フォームのパラメータ設定
        If _dlgWait IsNot Nothing Then
            ' The progress maximum is the tower row count plus one extra step.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1   'ステータスバーの最大値を設定
        End If

        '印刷時刻取得(現在時刻)
        txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn

        '書式制御

        '見出し用
        Select Case _IstInputData.J01_jyoutai

            Case ParamJyoutai.Tenkai

                '作業状態 ("<< 吊 金 車 展 開 時 >>")
                txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"

            ' The heading is built in two steps: the pulling-line part is assigned first, then the
            ' attaching-line part is appended to it.
            Case ParamJyoutai.Ensen

                '作業状態 ("<< 引き線(DR場所名) ← 付け線(R場所名) 延 線 時 >>")
                If _IstInputData.ENS02_HikisenRD = 0 Then
                    '引き線を"R"に
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString & ") ← "
                Else
                    '引き線を"D"に
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString & ") ← "
                End If
                If _IstInputData.ENS02_TsukesenRD = 0 Then
                    '付け線を"R"に
                    txtKentouJyoutai.Text = txtKentouJyoutai.Text & "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString & ") 延 線 時 >>"
                Else
                    '付け線を"D"に
                    txtKentouJyoutai.Text = txtKentouJyoutai.Text & "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString & ") 延 線 時 >>"
                End If

            Case ParamJyoutai.Kaisyuu

                '作業状態 ("<< 吊 金 車 回 収 時 >>")
                txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"


        End Select

        ' @2 becomes the tower row count minus one. For example, 6 tower rows show 5.
        txtLineNameTCount.Text = txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName) _
                                                        .Replace("@2", CStr(_dtEnsen.Rows.Count - 1))


        '風速文字列書き換え
        Select Case _IstInputData.J01_jyoutai

            Case ParamJyoutai.Tenkai

                ' The wind speed for the current work state replaces @@. txtExplain3 is then given
                ' fresh text that still holds @@@, so the unit replacement below must run after
                ' this block.
                txtExplain2.Text = txtExplain2.Text.Replace("@@", _IstInputData.TTS03_SGKentouWind)
                txtExplain3.Text = "【R：連結ロープの牽引力[@@@]　　　　　　　　　　　　　　　　　　　　 】"       'R：連結ロープの牽引力
            Case ParamJyoutai.Ensen

                txtExplain2.Text = txtExplain2.Text.Replace("@@", _IstInputData.ENS03_SGKentouWind)
                txtExplain3.Text = "【R：延 線 張 力[@@@]　　　　　　　　　　　　　　　　　　　　　　　　】"

            Case ParamJyoutai.Kaisyuu

                txtExplain2.Text = txtExplain2.Text.Replace("@@", _IstInputData.TKS03_SGKentouWind)
                txtExplain3.Text = "【R：連結ロープの牽引力[@@@]　　　　　　　　　　　　　　　　　　　　 】"
        End Select

        '単位タイトル設定
        If _PrintTani = True Then
            txtExplain1.Text = txtExplain1.Text.Replace("@@@", "kN ")
            txtExplain3.Text = txtExplain3.Text.Replace("@@@", "kN ")
        Else
            txtExplain1.Text = txtExplain1.Text.Replace("@@@", "kgf")
            txtExplain3.Text = txtExplain3.Text.Replace("@@@", "kgf")
        End If

        '測定時データ格納
        MakeTNo()

        ' MakeTNo and MakeSourceDt both insert an extra entry at position 20, which keeps the
        ' label list and the data rows in step.
        MakeSourceDt()

        '風速状態(張力用)
        If _Houkou <> 0 Then

            ' A nonzero direction value right-aligns both position boxes.
            txtPosition1.RightToLeft = True
            txtPosition2.RightToLeft = True


        End If

        '「測点」テキストボックスの各前後テキストボックスの長さを調整
        cText1 = Me.Detail.Controls("txtTNo01")
        ' The last label box is named from the label count in two-digit form. With 5 tower rows
        ' the count is 7 (D, five numbers, E), so the box is txtTNo07, and a box with that name
        ' must exist.
        cText2 = Me.Detail.Controls("txtTNo" & String.Format("{0:00}", _AryTNo.Count))
        ' The width runs from the left edge of the first label box to the right edge of the last
        ' one.
        txtPosition2.Width = (cText2.Location.X - cText1.Location.X + cText2.Width)

    End Sub

#End Region


#Region "ユーザー定義関数"

    '測定時データ格納処理
    Private Sub MakeTNo()

        Dim _TmpAry As New ArrayList
        Dim n As Integer

        ' The loop runs one step past the last row so that an E entry can close the list. Row n-1
        ' is read for each middle index, and index 0 becomes D.
        For n = 0 To _dtEnsen.Rows.Count     '<--感度試験測定鉄塔数(測定時更新分)のループ
            'D鉄塔はDと表示
            If n = 0 Then
                _TmpAry.Add("( D )")
                'E鉄塔はEと表示
            ElseIf n = _dtEnsen.Rows.Count Then
                _TmpAry.Add("( E )")
            ElseIf (n = 20) Then
                _TmpAry.Add(_dtEnsen.Rows(n - 1)("鉄塔番号"))
                _TmpAry.Add(_dtEnsen.Rows(n - 1)("鉄塔番号"))
            Else
                '測定時データ格納
                _TmpAry.Add(_dtEnsen.Rows(n - 1)("鉄塔番号"))
            End If

        Next n

        '戻り値設定
        _AryTNo = _TmpAry

    End Sub


    ''' <summary>
    ''' Each of the three tables needs at least 21 rows, because row 20 is read directly.
    ''' </summary>
    Private Sub MakeSourceDt()

        Dim RowTsa As DataRow = Nothing
        Dim RowTsb As DataRow = Nothing
        Dim RowR As DataRow = Nothing

        Dim lcnt As Integer

        '作業用
        RowTsa = _dtTsa2.NewRow
        RowTsb = _dtTsb2.NewRow
        RowR = _dtR2.NewRow

        ' The column count of the Tsa table drives the copy for all three rows, so the Tsb and R
        ' tables need at least as many columns.
        For lcnt = 0 To RowTsa.Table.Columns.Count - 1

            RowTsa(lcnt) = _dtTsa2.Rows(20)(lcnt)
            RowTsb(lcnt) = _dtTsb2.Rows(20)(lcnt)
            RowR(lcnt) = _dtR2.Rows(20)(lcnt)

        Next lcnt

        ' Inserting the copy at index 20 shifts the original row 20 and everything after it down
        ' by one.
        _dtTsa2.Rows.InsertAt(RowTsa, 20)
        _dtTsb2.Rows.InsertAt(RowTsb, 20)
        _dtR2.Rows.InsertAt(RowR, 20)

    End Sub


#End Region

End Class
