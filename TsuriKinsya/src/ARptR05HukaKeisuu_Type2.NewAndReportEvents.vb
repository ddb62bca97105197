' Builds a report that prints, for each of Rows.Count + 1 successive states, one coefficient per
' tower, read from the calculator's coefficient table. The constructor pulls the input data,
' direction and tables from the main and sub form instances. ReportStart sets the heading, builds
' the tower label list through MakeTNo and sizes the position box. FetchData is then raised
' repeatedly and uses _fetchCount as the state index to fill one detail record per call. MakeTNo
' must run before FetchData, because FetchData walks _AryTNo to find the label and coefficient
' boxes.
Option Explicit On

Partial Public Class ARptR05HukaKeisuu_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "コントロール宣言"
#End Region

#Region "メンバー変数宣言"
    ''' <summary>
    ''' Serves as both the zero-based detail record number and the column index read from the
    ''' coefficient table.
    ''' </summary>
    Private _fetchCount As Integer = 0

#End Region

#Region "初期処理"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Input, calculator and tables all come from these form instances; the report holds no
        ' data of its own.
        _IstFrmRMain = FrmRMain.IstFrmRMain()
        _IstFrmRsub = FrmRSub.IstFrmRSub()

        '★入力情報取得
        _IstInputData = _IstFrmRMain.InputValueData
        _IstCalcR = _IstFrmRMain.IstCalcR
        _PrintTani = _IstFrmRsub.IsPrintTani
        'ﾃﾞｰﾀﾃｰﾌﾞﾙ取得  
        _dtEnsen = _IstFrmRMain.DtEnsen
        _dtHukaKeisuu = _IstCalcR.DtHukaKeisuu

        ' Only the direction field belonging to the current state is used; 0 selects the
        ' reverse-pull layout and any other value the forward-pull layout throughout this report.
        Select Case _IstInputData.J01_jyoutai
            Case gOrderTensyu
                _Houkou = _IstInputData.TTS03_TenkaiHoukou
            Case gOrderEnsen
                _Houkou = _IstInputData.ENS03_EnsenHoukou
            Case gOrderKaisyuu
                _Houkou = _IstInputData.TKS03_KaisyuuHoukou
        End Select

        _dlgWait = dlgWait.IstDialogWait()
    End Sub
#End Region

#Region "レポート開始"
    ''' <summary>
    ''' レポート開始
    ''' </summary>
    ''' <remarks>テキストボックスへの設定</remarks>
    Private Sub ARptR05HukaKeisuu_Type2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ''プログレスダイアログに番号を渡す（メインとスレッドが違う為）
        If _dlgWait IsNot Nothing Then
            ' One more than the row count, because FetchData produces Rows.Count + 1 detail
            ' records and reports progress for each.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1
        End If

        '＜時間の設定＞
        txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn()
        '<状態のタイトル>
        Select Case _IstInputData.J01_jyoutai
            Case gOrderTensyu
                '展開時
                txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"
            Case gOrderEnsen
                '延線時
                If _IstInputData.ENS02_HikisenRD = 0 Then
                    ' The stringing title embeds the combined type names of the pulling line and
                    ' the attached line, taken from their selected data rows.
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr.Item("合成種別名").ToString & ") ← "
                Else
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr.Item("合成種別名").ToString & ") ← "
                End If
                If _IstInputData.ENS02_TsukesenRD = 0 Then
                    txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr.Item("合成種別名").ToString & ") 延 線 時 >>"
                Else
                    txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr.Item("合成種別名").ToString & ") 延 線 時 >>"
                End If
            Case gOrderKaisyuu
                '回収時
                txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"
        End Select

        With txtLineNameTCount
            ' @1 becomes the line name and @2 the tower count, taken as Rows.Count - 1; for
            ' example, 31 rows give 30.
            .Text = .Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)
        End With

        ' MakeTNo must run here, because the width calculation below and every FetchData call read
        ' _AryTNo.
        Call MakeTNo()
        ' Forward pull right-aligns both position strings.
        If _Houkou <> 0 Then
            '順引き
            txtPosition1.RightToLeft = True
            txtPosition2.RightToLeft = True
        End If

        '1基目の鉄塔から最後の鉄塔までの幅を算出
        Dim txtTNoFirst As DataDynamics.ActiveReports.TextBox = CType(Me.Detail.Controls("txtTNo01"), DataDynamics.ActiveReports.TextBox)
        ' The last label box is named from the list size in two digits; for example, 32 entries
        ' give txtTNo32. The width then spans from the left edge of the first box to the right
        ' edge of the last.
        Dim txtTNoLast As DataDynamics.ActiveReports.TextBox = CType(Me.Detail.Controls("txtTNo" + String.Format("{0:00}", _AryTNo.Count)), DataDynamics.ActiveReports.TextBox)
        txtPosition2.Width = txtTNoLast.Location.X - txtTNoFirst.Location.X + txtTNoLast.Width

    End Sub

#End Region

#Region "鉄塔の配列作成"
    ''' <summary>
    ''' 鉄塔の配列作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeTNo()

        ' Fills Rows.Count + 1 slots: "( D )" first, "( E )" last, and the tower numbers of rows 0
        ' to Rows.Count - 2 between them, so the last row's own number is not listed.
        Dim aryTNo As New Collections.ArrayList
        '配列に入れる              '配列で持つ
        For ii As Integer = 0 To _dtEnsen.Rows.Count

            If ii = 0 Then
                aryTNo.Add("( D )")
            ElseIf ii = _dtEnsen.Rows.Count Then
                aryTNo.Add("( E )")
            ElseIf ii = 20 Then
                ' At slot 20 the tower number is added twice, so whenever Rows.Count exceeds 20
                ' the list holds Rows.Count + 2 entries; with 30 rows it has 32. At exactly 20
                ' rows, the "( E )" branch wins and no duplicate is added.
                aryTNo.Add(_dtEnsen.Rows(ii - 1).Item("鉄塔番号"))
                aryTNo.Add(_dtEnsen.Rows(ii - 1).Item("鉄塔番号"))
            Else
                aryTNo.Add(_dtEnsen.Rows(ii - 1).Item("鉄塔番号"))
            End If
        Next

        _AryTNo = aryTNo

    End Sub
#End Region

#Region "データ取得"
    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ARptR05HukaKeisuu_Type2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) _
     Handles Me.FetchData

        ' Records run from 0 to Rows.Count, matching the progress maximum; once the count reaches
        ' Rows.Count + 1, nothing is filled and EOF is not set to False.
        If _fetchCount < (_dtEnsen.Rows.Count + 1) Then
            eArgs.EOF = False

            If _dlgWait IsNot Nothing Then
                _dlgWait.NowCount(_fetchCount + 1)
            End If

            For ii As Integer = 0 To _AryTNo.Count - 1
                Dim index As String = String.Format("{0:00}", ii + 1)

                '鉄塔番号の設定
                If _fetchCount = 0 Then
                    ' Tower labels are written only on the first record and then stay on the
                    ' controls for later records.
                    CType(Me.Detail.Controls("txtTNo" + index), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(ii).ToString
                End If

                Select Case ii
                    ' Only the first Rows.Count boxes receive a coefficient, taken from table row
                    ' ii and column _fetchCount and right-aligned to width 5; the remaining slots,
                    ' such as "( E )", get none.
                    Case 0 To _dtEnsen.Rows.Count - 1

                        '所内鉄塔番号の設定
                        CType(Me.Detail.Controls("txtHK" + index), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtHukaKeisuu.Rows.Item(ii).Item(_fetchCount).ToString)

                End Select

                '状態ナンバー
                txtJyoutaiNo1.Text = "(" & (_fetchCount + 1) & ")"
                ' The state number is shown one-based, so record 0 prints (1).
                txtJyoutaiNo2.Text = "(" & (_fetchCount + 1) & ")"

            Next

            '位置の文字列
            Select Case _IstInputData.J01_jyoutai
                Case gOrderTensyu
                    ' Reverse pull: records 0 to 20 pass the record number straight to the
                    ' position text. From 21 on, the first box shows the all-attached text and the
                    ' second box the record number minus 20; for example, record 25 gives 5.
                    If _Houkou = 0 Then
                        '逆引き
                        If _fetchCount < 21 Then
                            txtPosition1.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                            txtPosition2.Text = ""
                        Else
                            txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                            txtPosition2.Text = Cls.ClsCHR.CwPosTT(_fetchCount - 20)
                        End If

                    Else
                        '順引き
                        Select Case _fetchCount
                            ' Forward pull: records up to _AryTNo.Count - 22 put the record number
                            ' in the second box, and later ones put 22 - (_AryTNo.Count -
                            ' _fetchCount) in the first. With 32 entries, records 0 to 10 go to
                            ' the second box and records 11 to 30 map to 1 to 20; with 6 entries
                            ' the first range is empty and record 0 maps to 16.
                            Case 0 To _AryTNo.Count - 1 - 21
                                txtPosition1.Text = ""
                                txtPosition2.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                            Case Else
                                txtPosition1.Text = Cls.ClsCHR.CwPosTT(22 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                        End Select
                    End If
                ' Stringing uses the same split, pairing the stringing position text with the
                ' all-pull or all-attached text.
                Case gOrderEnsen
                    If _Houkou = 0 Then
                        '逆引き
                        If _fetchCount < 21 Then
                            txtPosition1.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                            txtPosition2.Text = Cls.ClsCHR.CwPosAllHiki
                        Else
                            txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                            txtPosition2.Text = Cls.ClsCHR.CwPosEN(_fetchCount - 20)
                        End If

                    Else
                        '順引き
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 1 - 21
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllHiki
                                txtPosition2.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                            Case Else
                                txtPosition1.Text = Cls.ClsCHR.CwPosEN(22 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                        End Select
                    End If
                ' Recovery uses the same split, leaving the other box blank once the all-attached
                ' phase is passed.
                Case gOrderKaisyuu
                    If _Houkou = 0 Then
                        '逆引き
                        If _fetchCount < 21 Then
                            txtPosition1.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
                            txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                        Else
                            txtPosition1.Text = ""
                            txtPosition2.Text = Cls.ClsCHR.CwPosTK(_fetchCount - 20)
                        End If

                    Else
                        '順引き
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 1 - 21
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition2.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
                            Case Else
                                txtPosition1.Text = Cls.ClsCHR.CwPosTK(22 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = ""
                        End Select
                    End If
            End Select

        End If

        ' Incremented on every call, including calls made after the last record.
        _fetchCount += 1

    End Sub
#End Region

End Class
