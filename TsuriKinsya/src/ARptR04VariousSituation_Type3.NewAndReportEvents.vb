' Fills an ActiveReports page in unbound mode that tabulates computed values for every tower slot
' across a sequence of states, with one detail record per state. The constructor pulls the forms,
' input data, calculation object and unit flag from shared instances, and fetches nine DataTables
' for the chosen unit. ReportStart then writes the headings, builds the tower label list and pads
' every table with an empty first row and an empty last row. FetchData runs once per record and
' uses _fetchCount both as the column index into every table and as its stop condition. On the
' first record only, it also fills the tower labels and the footer maxima.
Imports Cls.ClsCHR
''' <summary>
''' 帳票ｸﾗｽ
''' </summary>
Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3


#Region "フィールド"
#End Region
#Region "プロパティ"
    ''' <summary>
    ''' Counts FetchData calls. During a call, its value is the zero-based column read from every
    ''' value table and the state number minus one. Its zero value marks the first record, when
    ''' tower labels and footer maxima are written.
    ''' </summary>
    Private _fetchCount As Integer = 0

#End Region


    ''' <summary>
    ''' Everything here is read from the shared FrmRMain and FrmRSub instances, so their input data,
    ''' calculation object and line data must be set before the report is created. _PrintTani
    ''' chooses which unit's tables the calculation object returns, and later whether kN or kgf is
    ''' printed. _Houkou keeps its prior value when the state is none of the three handled cases.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'ﾌｫｰﾑRメインのｲﾝｽﾀﾝｽを取得
        _IstFrmRMain = FrmRMain.IstFrmRMain

        'ﾌｫｰﾑRサブのｲﾝｽﾀﾝｽを取得
        _IstFrmRsub = FrmRSub.IstFrmRSub

        'ﾒｲﾝﾌﾚｰﾑで入力したデータｸﾗｽ(延線)の設定
        _IstInputData = _IstFrmRMain.InputValueData

        '帳票用計算ｸﾗｽの設定
        _IstCalcR = _IstFrmRMain.IstCalcR

        '単位系の設定をﾌﾗｸﾞに保持
        _PrintTani = _IstFrmRsub.IsPrintTani

        ''引き線(または付け線)延線ﾃﾞｰﾀをﾌﾟﾛﾊﾟﾃｨから取得
        _dtEnsen = _IstFrmRMain.DtEnsen
        ''各値DataTableをﾌﾟﾛﾊﾟﾃｨから取得
        _dtSia2 = _IstCalcR.DtSia2(_PrintTani)
        _dtSib2 = _IstCalcR.DtSib2(_PrintTani)
        _dtV2 = _IstCalcR.DtV2(_PrintTani)
        _dtSu2 = _IstCalcR.DtSu2(_PrintTani)
        _dtP2 = _IstCalcR.DtP2(_PrintTani)
        _dtFi2 = _IstCalcR.DtFi2(_PrintTani)
        _dtVM = _IstCalcR.DtVm(_PrintTani)
        _dtPM = _IstCalcR.DtPm(_PrintTani)
        _dtFiM = _IstCalcR.DtFim(_PrintTani)

        '各ﾃﾞｰﾀを表示するための準備
        Select Case _IstInputData.J01_jyoutai
            ''鉄塔　設置　部状態
            Case Cls.ClsInputData.Jyoutai.TTS03_TenkaiHoukou
                '展開方向の設定
                _Houkou = _IstInputData.TTS03_TenkaiHoukou

                ''延線　状態
            Case Cls.ClsInputData.Jyoutai.ENS03_EnsenJyoutai
                '展開方向の設定
                _Houkou = _IstInputData.ENS03_EnsenHoukou

                ''撤去　設置　部状態 
            Case Cls.ClsInputData.Jyoutai.TKS04_KaisyuuJyoutai
                '展開方向の設定
                _Houkou = _IstInputData.TKS03_KaisyuuHoukou

        End Select

        '待機ﾀﾞｲｱﾛｸﾞのインスタンスの取得
        _dlgWait = dlgWait.IstDialogWait
    End Sub
#Region "イベント"
    ''' <summary>ﾚﾎﾟｰﾄが呼び出された時点で発生するｲﾍﾞﾝﾄ(Fetchonの直前)</summary>
    ''' <param name="sender">ｲﾍﾞﾝﾄ発生元のオブジェクト</param>
    ''' <param name="e">ｲﾍﾞﾝﾄの内容を表すｲﾍﾞﾝﾄｵﾌﾞｼﾞｪｸﾄ</param>
    Private Sub ARptR04VariousSituation_Type3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        '待機ﾀﾞｲｱﾛｸﾞが生成されている場合、ﾒｯｾｰｼﾞを表示
        If Not (_dlgWait Is Nothing) Then
            ' Gives one progress step per record: FetchData produces row count plus one records
            ' and reports counts 1 through that number via NowCount.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1
        End If

        '印刷時間の表示
        txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn()

        ''状態の表示
        '部材名称の表示
        Select Case _IstInputData.J01_jyoutai
            ''鉄塔　設置　部状態
            Case Cls.ClsInputData.Jyoutai.TTS03_TenkaiHoukou
                txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"
                ''延線　状態
            Case Cls.ClsInputData.Jyoutai.ENS03_EnsenJyoutai
                If _IstInputData.ENS02_HikisenRD = 0 Then
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr.Item("合成種別名").ToString & ") ← "
                Else
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr.Item("合成種別名").ToString & ") ← "
                End If

                ' The &= appends to the text set just above, so the heading reads hikisen name ←
                ' tsukesen name, each taken from the 合成種別名 column of its row.
                If _IstInputData.ENS02_TsukesenRD = 0 Then
                    txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr.Item("合成種別名").ToString & ") 延 線 時 >>"
                Else
                    txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr.Item("合成種別名").ToString & ") 延 線 時 >>"
                End If
                ''撤去　設置　部状態 
            Case Cls.ClsInputData.Jyoutai.TKS04_KaisyuuJyoutai
                txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"
        End Select

        '鉄塔区間の表示
        txtLineNameTCount.Text = txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)

        ''単位の表示
        If _PrintTani = True Then
            ' True selects kN, otherwise kgf; the trailing space in "kN " pads it to the three
            ' characters of the @@@ marker and of "kgf".
            txtExplain1.Text = txtExplain1.Text.Replace("@@@", "kN ")
            txtExplain2.Text = txtExplain2.Text.Replace("@@@", "kN ")
            txtExplain3.Text = txtExplain3.Text.Replace("@@@", "kN ")
        Else
            txtExplain1.Text = txtExplain1.Text.Replace("@@@", "kgf")
            txtExplain2.Text = txtExplain2.Text.Replace("@@@", "kgf")
            txtExplain3.Text = txtExplain3.Text.Replace("@@@", "kgf")
        End If
        '鉄塔ﾘｽﾄ配列を作成
        MakeTNo()

        '空行の作成
        MakeSourceDt()

        ' Any nonzero direction makes the three position lines read right to left.
        If _Houkou <> 0 Then
            '文字列の左右反転
            txtPosition1.RightToLeft = True
            txtPosition2.RightToLeft = True
            txtPosition3.RightToLeft = True
        End If
        '枠線の延設
        Dim txtTNoFirst As DataDynamics.ActiveReports.TextBox = DirectCast(Detail.Controls("txtTNo01"), DataDynamics.ActiveReports.TextBox)
        ' The last label is txtTNo followed by the row count plus one in two digits, which is the
        ' "( E )" slot since _AryTNo holds row count plus one entries; with 12 rows it is
        ' txtTNo13. The layout must hold a textbox of that name, or Location is read from Nothing.
        Dim txtTNoLast As DataDynamics.ActiveReports.TextBox = DirectCast(Detail.Controls("txtTNo" & String.Format("{0:00}", _dtEnsen.Rows.Count + 1)), DataDynamics.ActiveReports.TextBox)
        ' Stretches txtPosition3 from the left edge of the first tower label to the right edge of
        ' the last, so its span follows the number of towers.
        txtPosition3.Width = txtTNoLast.Location.X - txtTNoFirst.Location.X + txtTNoLast.Width

    End Sub
    ''' <summary>鉄塔リスト配列を作成</summary>
    Private Sub MakeTNo()
        ' Builds row count plus one labels: index 0 is "( D )", the last index is "( E )", and
        ' each index cnt in between takes 鉄塔番号 from row cnt - 1. With 3 rows the list is D, row
        ' 0's number, row 1's number, E, so row 2's number is not listed. FetchData uses these
        ' indexes both as label slots and as table row indexes.
        Dim aryStr As New ArrayList
        ''鉄塔NO自動生成時の処理
        Dim tNoMain As Integer = 0
        Dim cnt As Integer
        For cnt = tNoMain To _dtEnsen.Rows.Count
            If cnt = 0 Then
                aryStr.Add("( D )")               '始端鉄塔を表す文字列
            ElseIf cnt = _dtEnsen.Rows.Count Then
                aryStr.Add("( E )")               '終端鉄塔を表す文字列
            Else
                '鉄塔番号を追加
                aryStr.Add(_dtEnsen.Rows.Item(cnt - 1).Item("鉄塔番号"))
            End If
        Next

        '鉄塔リスト配列に設定
        _AryTNo = aryStr
    End Sub
    ''' <summary>引き線(または付け線)延線ﾃﾞｰﾀに空行を作成</summary>
    Private Sub MakeSourceDt()
        ' Each new row is inserted at index 0, so table row 0 lines up with the "( D )" slot at
        ' _AryTNo index 0 and prints blank values. A second blank row is then appended at the end.
        ' Every call adds two rows to each of the nine tables.
        Dim nRowSIAD As DataRow = _dtSia2.NewRow
        Dim nRowSIBD As DataRow = _dtSib2.NewRow
        Dim nRowV As DataRow = _dtV2.NewRow
        Dim nRowH As DataRow = _dtSu2.NewRow
        Dim nRowP As DataRow = _dtP2.NewRow
        Dim nRowFi As DataRow = _dtFi2.NewRow
        Dim nRowVM As DataRow = _dtVM.NewRow
        Dim nRowPM As DataRow = _dtPM.NewRow
        Dim nRowFiM As DataRow = _dtFiM.NewRow

        _dtSia2.Rows.InsertAt(nRowSIAD, 0)
        _dtSib2.Rows.InsertAt(nRowSIBD, 0)
        _dtV2.Rows.InsertAt(nRowV, 0)
        _dtSu2.Rows.InsertAt(nRowH, 0)
        _dtP2.Rows.InsertAt(nRowP, 0)
        _dtFi2.Rows.InsertAt(nRowFi, 0)
        _dtVM.Rows.InsertAt(nRowVM, 0)
        _dtPM.Rows.InsertAt(nRowPM, 0)
        _dtFiM.Rows.InsertAt(nRowFiM, 0)

        ' Rows.Add with no values appends a row whose columns without a default hold DBNull, whose
        ' ToString is empty, so those cells print as spaces.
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

    ''' <summary>
    ''' ActiveReports raises this once per detail record in unbound mode, and setting EOF to False
    ''' asks for another record. With N rows in _dtEnsen, records are produced for _fetchCount 0
    ''' through N. On the next call the block is skipped, so EOF keeps the value the event supplied.
    ''' </summary>
    Private Sub ARptR04VariousSituation_Type3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        '初回はｲﾍﾞﾝﾄが発生しない(飛ばされる)
        If (_fetchCount < _dtEnsen.Rows.Count + 1) Then
            eArgs.EOF = False
            '待機ﾀﾞｲｱﾛｸﾞが生成されているｶｳﾝﾄアップメッセージを表示
            If Not (_dlgWait Is Nothing) Then
                Call _dlgWait.NowCount(_fetchCount + 1)
            End If


            'データの表示
            Dim strNo As String
            ' TNo walks every tower slot, and strNo is its one-based two-digit number, so slot 0
            ' fills controls ending in 01. Table row TNo supplies the value, and column
            ' _fetchCount chooses the state.
            For TNo As Integer = 0 To _AryTNo.Count - 1

                strNo = String.Format("{0:00}", TNo + 1)
                ' Tower labels and footer maxima are written only on the first record, so the
                ' maxima always come from column 0 of the three maximum tables.
                If _fetchCount = 0 Then
                    DirectCast(Detail.Controls("txtTNo" & strNo), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(TNo).ToString
                    DirectCast(GroupFooter2.Controls("txtTNoGF" & strNo), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(TNo).ToString

                    DirectCast(GroupFooter2.Controls("txtVMax" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtVM.Rows(TNo).Item(_fetchCount).ToString)
                    DirectCast(GroupFooter2.Controls("txtPMax" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtPM.Rows(TNo).Item(_fetchCount).ToString)
                    DirectCast(GroupFooter2.Controls("txtFiMax" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtFiM.Rows(TNo).Item(_fetchCount).ToString)
                End If

                ' {0,5} right-aligns the value in five characters ({0,7} for Sib); longer strings
                ' are not cut.
                DirectCast(Detail.Controls("txtSia" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSia2.Rows(TNo).Item(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtSib" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtSib2.Rows(TNo).Item(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtV" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtV2.Rows(TNo).Item(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtH" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSu2.Rows(TNo).Item(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtP" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtP2.Rows(TNo).Item(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtFI" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtFi2.Rows(TNo).Item(_fetchCount).ToString)

                ' The state number is _fetchCount plus one, so the first record shows (1); it is
                ' rewritten on every loop pass with the same value.
                txtJyoutaiNo1.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"
            Next


            '位置の表示
            Select Case _IstInputData.J01_jyoutai
                ''鉄塔　設置　部状態
                Case Cls.ClsInputData.Jyoutai.TTS03_TenkaiHoukou
                    If _Houkou = Cls.ClsInputData.Houkou.Kudari Then
                        Select Case _fetchCount
                            Case 0 To 20
                                txtPosition1.Text = CwPosTT(_fetchCount)
                                txtPosition2.Text = ""
                                txtPosition3.Text = ""
                            Case 21 To 41
                                txtPosition1.Text = CwPosAllTsuke
                                txtPosition2.Text = CwPosTT(_fetchCount - 21)
                                txtPosition3.Text = ""
                            Case Else
                                txtPosition1.Text = CwPosAllTsuke
                                txtPosition2.Text = CwPosAllTsuke
                                txtPosition3.Text = CwPosTT(_fetchCount - 42)
                        End Select
                    Else
                        Select Case _fetchCount
                            Case 0 To (_AryTNo.Count - 1) - 42
                                txtPosition1.Text = ""
                                txtPosition2.Text = ""
                                txtPosition3.Text = CwPosTT(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 22
                                txtPosition1.Text = ""
                                txtPosition2.Text = CwPosTT(42 - (_AryTNo.Count - _fetchCount))
                                txtPosition3.Text = CwPosAllTsuke
                            Case Else
                                txtPosition1.Text = CwPosTT(21 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = CwPosAllTsuke
                                txtPosition3.Text = CwPosAllTsuke
                        End Select

                    End If
                    ''延線　状態
                Case Cls.ClsInputData.Jyoutai.ENS03_EnsenJyoutai
                    ' Uses the same bands as the kudari branch above, but lines not yet reached
                    ' show CwPosAllHiki instead of blank, and lines already passed show
                    ' CwPosAllTsuke.
                    If _Houkou = Cls.ClsInputData.Houkou.Kudari Then
                        Select Case _fetchCount
                            Case 0 To 20
                                txtPosition1.Text = CwPosEN(_fetchCount)
                                txtPosition2.Text = CwPosAllHiki
                                txtPosition3.Text = CwPosAllHiki
                            Case 21 To 41
                                txtPosition1.Text = CwPosAllTsuke
                                txtPosition2.Text = CwPosEN(_fetchCount - 21)
                                txtPosition3.Text = CwPosAllHiki
                            Case Else
                                txtPosition1.Text = CwPosAllTsuke
                                txtPosition2.Text = CwPosAllTsuke
                                txtPosition3.Text = CwPosEN(_fetchCount - 42)
                        End Select


                    Else
                        ' Uses the reversed band arithmetic from the first state, with
                        ' CwPosAllHiki on lines not yet reached and CwPosAllTsuke on lines passed.
                        Select Case _fetchCount
                            Case 0 To (_AryTNo.Count - 1) - 42
                                txtPosition1.Text = CwPosAllHiki
                                txtPosition2.Text = CwPosAllHiki
                                txtPosition3.Text = CwPosEN(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 22
                                txtPosition1.Text = CwPosAllHiki
                                txtPosition2.Text = CwPosEN(42 - (_AryTNo.Count - _fetchCount))
                                txtPosition3.Text = CwPosAllTsuke
                            Case Else
                                txtPosition1.Text = CwPosEN(21 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = CwPosAllTsuke
                                txtPosition3.Text = CwPosAllTsuke
                        End Select
                    End If
                    ''撤去　設置　部状態 
                Case Cls.ClsInputData.Jyoutai.TKS04_KaisyuuJyoutai
                    ' Uses the same bands again, but lines not yet reached show CwPosAllTsuke, and
                    ' lines already passed are cleared.
                    If _Houkou = Cls.ClsInputData.Houkou.Kudari Then
                        Select Case _fetchCount
                            Case 0 To 20
                                txtPosition1.Text = CwPosTK(_fetchCount)
                                txtPosition2.Text = CwPosAllTsuke
                                txtPosition3.Text = CwPosAllTsuke
                            Case 21 To 41
                                txtPosition1.Text = ""
                                txtPosition2.Text = CwPosTK(_fetchCount - 21)
                                txtPosition3.Text = CwPosAllTsuke
                            Case Else
                                txtPosition1.Text = ""
                                txtPosition2.Text = ""
                                txtPosition3.Text = CwPosTK(_fetchCount - 42)
                        End Select
                    Else
                        Select Case _fetchCount
                            Case 0 To (_AryTNo.Count - 1) - 42
                                txtPosition1.Text = CwPosAllTsuke
                                txtPosition2.Text = CwPosAllTsuke
                                txtPosition3.Text = CwPosTK(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 22
                                txtPosition1.Text = CwPosAllTsuke
                                txtPosition2.Text = CwPosTK(42 - (_AryTNo.Count - _fetchCount))
                                txtPosition3.Text = ""
                            Case Else
                                txtPosition1.Text = CwPosTK(21 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = ""
                                txtPosition3.Text = ""
                        End Select
                    End If
                ' Any other state leaves the three position lines as they were.
                Case Else

            End Select
        End If

        ' Incremented on every call, including the final one that ends the report, so the next
        ' record reads the next table column.
        _fetchCount += 1

        'データがある場合
        If eArgs.EOF = False Then

            'データがない場合
        Else

        End If


    End Sub

#End Region

End Class
