' Builds a printed report, tower by tower, for one study state: deployment, stringing or recovery.
' Each detail record is one numbered state, and each column is one tower position. The constructor
' collects the shared input data, the tower table and nine calculated tables. ReportStart fills
' the headings, unit labels and layout, then calls MakeTNo and MakeSourceDt, which shape the
' labels and tables so that row i of every table matches column i. FetchData then runs once per
' record and reads column _fetchCount of every table; _fetchCount is the only state kept between
' fetches.
Partial Public Class ARptR04VariousSituation_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メンバー変数
    Private _fetchCount As Integer = 0          'フェッチ回数

    '取込データ

    Public Sub New()
        MyBase.New()

        'この呼び出しは、デザイナーで必要です。
        InitializeComponent()

        '初期処理 ************************
        'インスタンス取得
        _IstFrmRMain = FrmRMain.IstFrmRMain
        _IstFrmRsub = FrmRSub.IstFrmRSub

        _IstInputData = _IstFrmRMain.InputValueData
        _IstCalcR = _IstFrmRMain.IstCalcR
        _PrintTani = _IstFrmRsub.IsPrintTani
        _dtEnsen = _IstFrmRMain.DtEnsen
        ' Every calculated table is requested with the same _PrintTani flag that later chooses kN
        ' or kgf in the explanation text, so the printed values and their unit labels agree.
        _dtSia2 = _IstCalcR.DtSia2(_PrintTani)
        _dtSib2 = _IstCalcR.DtSib2(_PrintTani)
        _dtV2 = _IstCalcR.DtV2(_PrintTani)
        _dtSu2 = _IstCalcR.DtSu2(_PrintTani)
        _dtP2 = _IstCalcR.DtP2(_PrintTani)
        _dtFi2 = _IstCalcR.DtFi2(_PrintTani)
        _dtVM = _IstCalcR.DtVm(_PrintTani)
        _dtPM = _IstCalcR.DtPm(_PrintTani)
        _dtFiM = _IstCalcR.DtFim(_PrintTani)
        _dlgWait = dlgWait.IstDialogWait

        '*************************************

    End Sub

    Private Sub ARptR04VariousSituation_Type1_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' The progress maximum equals the number of records FetchData produces, which is the tower
        ' row count plus one. FetchData reports fetch numbers from 1 up to this value.
        If Not _dlgWait Is Nothing Then _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1

        '印刷帳票毎に変更必要*********************************************
        '★時間設定
        txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn()

        '検討状態　吊金車展開、延線、吊金車回収
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"
            Case ParamJyoutai.Ensen
                If _IstInputData.ENS02_HikisenRD = 0 Then
                    txtKentouJyoutai.Text = "<< 引き線(" + _IstInputData.ENS02_HikisenDr("合成種別名").ToString + ") ← "
                Else
                    txtKentouJyoutai.Text = "<< 引き線(" + _IstInputData.ENS02_HikisenDr("合成種別名").ToString + ") ← "
                End If
                If _IstInputData.ENS02_TsukesenRD = 0 Then
                    txtKentouJyoutai.Text += "付け線(" + _IstInputData.ENS02_TsukesenDr("合成種別名").ToString + ") 延 線 時 >>"
                Else
                    txtKentouJyoutai.Text += "付け線(" + _IstInputData.ENS02_TsukesenDr("合成種別名").ToString + ") 延 線 時 >>"
                End If
            Case ParamJyoutai.Kaisyuu
                txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"
        End Select

        ' @2 gets the tower row count minus one, so 12 rows in _dtEnsen print as 11.
        txtLineNameTCount.Text = txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)

        If _PrintTani Then
            txtExplain1.Text = txtExplain1.Text.Replace("@@@", "kN ")
            txtExplain2.Text = txtExplain2.Text.Replace("@@@", "kN ")
            txtExplain3.Text = txtExplain3.Text.Replace("@@@", "kN ")
        Else
            txtExplain1.Text = txtExplain1.Text.Replace("@@@", "kgf")
            txtExplain2.Text = txtExplain2.Text.Replace("@@@", "kgf")
            txtExplain3.Text = txtExplain3.Text.Replace("@@@", "kgf")
        End If

        'データ作成
        MakeTNo()
        ' Both MakeTNo and MakeSourceDt must finish before the first FetchData, which reads
        ' _AryTNo and the padded tables.
        MakeSourceDt()

        '延線方向　下記参照
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                ' Any direction value other than 0 lays out the position text right to left. A
                ' value of 0 keeps the designed left-to-right layout.
                Select Case _IstInputData.TTS03_TenkaiHoukou
                    Case 0
                        '下記以外、未設定、設定値不正
                    Case Else
                        txtPosition.RightToLeft = True
                End Select
            Case ParamJyoutai.Ensen
                Select Case _IstInputData.ENS03_EnsenHoukou
                    Case 0
                        '下記以外、未設定、設定値不正
                    Case Else
                        txtPosition.RightToLeft = True
                End Select
            Case ParamJyoutai.Kaisyuu
                Select Case _IstInputData.TKS03_KaisyuuHoukou
                    Case 0
                        '下記以外、未設定、設定値不正
                    Case Else
                        txtPosition.RightToLeft = True
                End Select
        End Select

        '--------------------------------------------------
        '鉄塔数が１９以下の場合、「吊位置」テキストボックスのサイズを自動調整（最後尾の鉄塔Noの位置に合わせる）
        If _dtEnsen.Rows.Count - 1 <= 19 Then
            ' With N rows in _dtEnsen there are N+1 labels, held in controls txtTNo01 to
            ' txtTNo(N+1). For N = 10 the box is stretched from the left edge of txtTNo01 to the
            ' right edge of txtTNo11. When N is above 20, the designed width is kept.
            Dim ctrlTopTno As DataDynamics.ActiveReports.TextBox = DirectCast(GroupHeader2.Controls("txtTNo01"), DataDynamics.ActiveReports.TextBox)
            Dim ctrlEndTno As DataDynamics.ActiveReports.TextBox = DirectCast(GroupHeader2.Controls("txtTNo" + String.Format("{0:00}", _dtEnsen.Rows.Count + 1)), DataDynamics.ActiveReports.TextBox)
            txtPosition.Width = ctrlEndTno.Location.X - ctrlTopTno.Location.X + ctrlEndTno.Width
        End If
        '----------------------------------------------------------------------

    End Sub

    'データ作成
    Private Sub MakeTNo()

        'Noの格納配列の作成
        Dim aryTmpTNo As New ArrayList

        ' Loops N+1 times for N tower rows. Position 0 is labelled D and position N is labelled E.
        ' Each position between takes the tower number of row i-1, so only rows 0 to N-2 supply
        ' numbers.
        For i As Integer = 0 To _dtEnsen.Rows.Count
            If i = 0 Then
                aryTmpTNo.Add("( D )")
            ElseIf i = _dtEnsen.Rows.Count Then
                aryTmpTNo.Add("( E )")
            Else
                aryTmpTNo.Add(_dtEnsen.Rows(i - 1)("鉄塔番号"))
            End If
        Next

        'メンバー変数に保持
        _AryTNo = aryTmpTNo
    End Sub

    ''' <summary>
    ''' Adds one empty row at the front and one at the end of every calculated table, changing the
    ''' tables in place. Row 0 then lines up with the D label and the last row with the E label.
    ''' FetchData indexes the tables and _AryTNo with the same i, so each table needs N-1 rows
    ''' before padding.
    ''' </summary>
    Private Sub MakeSourceDt()
        'データテーブルからレポートデータソース作成
        Dim rowSia As DataRow = _dtSia2.NewRow

        'Sib
        Dim rowSib As DataRow = _dtSib2.NewRow
        Dim rowV As DataRow = _dtV2.NewRow
        Dim rowSu As DataRow = _dtSu2.NewRow
        Dim rowP As DataRow = _dtP2.NewRow
        Dim rowFi As DataRow = _dtFi2.NewRow
        Dim rowVMax As DataRow = _dtVM.NewRow
        Dim rowPMax As DataRow = _dtPM.NewRow
        Dim rowFiMax As DataRow = _dtFiM.NewRow

        _dtSia2.Rows.InsertAt(rowSia, 0)
        _dtSib2.Rows.InsertAt(rowSib, 0)
        _dtV2.Rows.InsertAt(rowV, 0)
        _dtSu2.Rows.InsertAt(rowSu, 0)
        _dtP2.Rows.InsertAt(rowP, 0)
        _dtFi2.Rows.InsertAt(rowFi, 0)
        _dtVM.Rows.InsertAt(rowVMax, 0)
        _dtPM.Rows.InsertAt(rowPMax, 0)
        _dtFiM.Rows.InsertAt(rowFiMax, 0)

        _dtSia2.Rows.Add()
        _dtSib2.Rows.Add()
        _dtV2.Rows.Add()
        _dtSu2.Rows.Add()
        _dtP2.Rows.Add()
        _dtFi2.Rows.Add()
        _dtVM.Rows.Add()
        _dtPM.Rows.Add()
        _dtFiM.Rows.Add()
    End Sub

    Private Sub ARptR04VariousSituation_Type1_FetchData(sender As Object, eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' Produces N+1 records for N tower rows. Once _fetchCount reaches N+1, EOF is no longer
        ' set to False here, so no further records are produced.
        If _fetchCount < _dtEnsen.Rows.Count + 1 Then

            'フェッチが来たらEOF = Trueまで繰り返す
            eArgs.EOF = False

            If Not _dlgWait Is Nothing Then _dlgWait.NowCount(_fetchCount + 1)
            For i As Integer = 0 To _AryTNo.Count - 1

                Dim strNo As String = String.Format("{0:00}", i + 1)
                ' The header labels and footer maximum rows are filled only on the first fetch, so
                ' the three maximum tables are read from column 0 alone.
                If _fetchCount = 0 Then
                    'グループヘッダー、グループフッター
                    DirectCast(GroupHeader2.Controls("txtTNo" + strNo), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(i).ToString
                    DirectCast(GroupFooter2.Controls("txtTNoGF" + strNo), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(i).ToString
                    DirectCast(GroupFooter2.Controls("txtVMax" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtVM.Rows(i)(_fetchCount).ToString)
                    DirectCast(GroupFooter2.Controls("txtPMax" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtPM.Rows(i)(_fetchCount).ToString)
                    DirectCast(GroupFooter2.Controls("txtFiMax" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtFiM.Rows(i)(_fetchCount).ToString)
                End If

                'ディテール
                DirectCast(Detail.Controls("txtSia" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSia2.Rows(i)(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtSib" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtSib2.Rows(i)(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtV" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtV2.Rows(i)(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtH" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSu2.Rows(i)(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtP" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtP2.Rows(i)(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtFI" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtFi2.Rows(i)(_fetchCount).ToString)

                ' The same value is set on every pass of the loop; it shows the record number,
                ' starting at (1).
                txtJyoutaiNo.Text = "(" & (_fetchCount + 1) & ")"

            Next

            '吊位置　下記参照
            Select Case _IstInputData.J01_jyoutai
                Case ParamJyoutai.Tenkai
                    txtPosition.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                Case ParamJyoutai.Ensen
                    txtPosition.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                Case ParamJyoutai.Kaisyuu
                    txtPosition.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
            End Select

        End If
        ' The counter increases on every call, including calls after the last record.
        _fetchCount = _fetchCount + 1

    End Sub
End Class
