' Builds a report that lays out per-tower values for a line over a series of working states, with
' an optional wait dialog showing progress. ReportStart fills the heading and unit labels, then
' MakeTNo builds the column labels and MakeSourceDt pads the nine value tables so their row
' indexes line up with those labels. FetchData then emits one record per state, using _fetchCount
' both as the record counter and as the column index into every table. It also picks the position
' texts by state and by direction (_Houkou). _AryTNo and the padded tables must exist before the
' first fetch, which the ReportStart-then-FetchData event order provides.
Option Explicit On

Imports Gslsn08.Sys
Imports Cls

Imports System.Text.StringBuilder

Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " コントロール "

#End Region

#Region " インスタンス変数 "

#End Region

#Region "レポートイベント"

    ''' <summary>
    ''' Runs once before any record is fetched, and prepares the shared label list and padded tables
    ''' that FetchData reads.
    ''' </summary>
    Private Sub ARptR04VariousSituation_Type2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        If _dlgWait IsNot Nothing Then
            ' The maximum equals the number of records FetchData emits (_fetchCount from 0 to
            ' Count), so progress reaches the end on the last record.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1
        End If

        ' 日付
        txtTime.Text = ConvertSn.DateTimeJpn()

        '＜見出し用 検討状態 設定＞
        Select Case _IstInputData.J01_jyoutai

            Case ParamJyoutai.Tenkai
                txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"

            ' The heading becomes "<< 引き線(x) ← 付け線(y) 延 線 時 >>", with x and y taken from the 合成種別名
            ' column of the two input rows; the second part is appended to the first.
            Case ParamJyoutai.Ensen
                If _IstInputData.ENS02_HikisenRD = 0 Then
                    txtKentouJyoutai.Text = "<< 引き線(" + _IstInputData.ENS02_HikisenDr("合成種別名").ToString() + ")" + " ← "
                Else
                    txtKentouJyoutai.Text = "<< 引き線(" + _IstInputData.ENS02_HikisenDr("合成種別名").ToString() + ")" + " ← "
                End If

                If _IstInputData.ENS02_TsukesenRD = 0 Then
                    txtKentouJyoutai.Text += "付け線(" + _IstInputData.ENS02_TsukesenDr("合成種別名").ToString + ")" + " 延 線 時 >>"
                Else
                    txtKentouJyoutai.Text += "付け線(" + _IstInputData.ENS02_TsukesenDr("合成種別名").ToString + ")" + " 延 線 時 >>"
                End If

            Case ParamJyoutai.Kaisyuu
                txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"

            Case Else

        End Select

        ' 鉄塔の数を計算し、初出への設置。
        txtLineNameTCount.Text = _
        txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)


        ' ２回使われるので、ここで設定する。
        If _PrintTani Then
            'SIユニット
            txtExplain1.Text = txtExplain1.Text.Replace("@@@", "kN ")
            ' Each explanation label has its @@@ placeholder replaced; "kN " carries a trailing
            ' space so it takes the same three characters as "kgf".
            txtExplain2.Text = txtExplain2.Text.Replace("@@@", "kN ")
            txtExplain3.Text = txtExplain3.Text.Replace("@@@", "kN ")
        Else
            '非SIユニット
            txtExplain1.Text = txtExplain1.Text.Replace("@@@", "kgf")
            txtExplain2.Text = txtExplain2.Text.Replace("@@@", "kgf")
            txtExplain3.Text = txtExplain3.Text.Replace("@@@", "kgf")
        End If

        '# この時点でできた鉄塔番号のABを計算し直す。

        MakeTNo()

        '# 鉄塔番号部分
        '# １回しか計算していないため。

        MakeSourceDt()
        '----------------------------------------------------------------------------


        '▼巻取り方向がダウンの場合
        If _Houkou <> 0 Then
            '-------------------------------------------------------------------------------
            '↓反転必要
            Me.txtPosition1.RightToLeft = True
            ' For the down direction both position labels are drawn right to left, matching the
            ' mirrored order in which FetchData places text in them.
            Me.txtPosition2.RightToLeft = True
        End If

        ' txtPosition2 is widened to span from the left edge of txtTNo01 to the right edge of the
        ' last tower column. With 4 rows in _dtEnsen the last one is txtTNo05, matching the five
        ' labels MakeTNo produces.
        Dim txtTNoFirst As DataDynamics.ActiveReports.TextBox
        Dim txtTNoLast As DataDynamics.ActiveReports.TextBox
        ' txtTNo01
        txtTNoFirst = CType(Detail.Controls("txtTNo01"), DataDynamics.ActiveReports.TextBox)
        txtTNoLast = CType(Detail.Controls("txtTNo" + String.Format("{0:00}", _dtEnsen.Rows.Count + 1)), DataDynamics.ActiveReports.TextBox)
        txtPosition2.Width = txtTNoLast.Location.X - txtTNoFirst.Location.X + txtTNoLast.Width
    End Sub

    ''' <summary>
    ''' Builds Count+1 column labels: "( D )" at index 0, "( E )" at index Count, and the 鉄塔番号 of
    ''' rows 0 to Count-2 in between. With 4 rows the list is ( D ), row0, row1, row2, ( E ), so the
    ''' last row's tower number does not appear.
    ''' </summary>
    Private Sub MakeTNo()
        Dim aryTNo As New ArrayList
        For i As Integer = 0 To _dtEnsen.Rows.Count

            If i = 0 Then
                aryTNo.Add("( D )")
            ElseIf i = _dtEnsen.Rows.Count Then
                aryTNo.Add("( E )")
            Else
                '----鉄塔番号切り分け
                aryTNo.Add(_dtEnsen.Rows(i - 1).Item("鉄塔番号"))
                '----------------------------------
            End If
        Next

        ' _AryTNo.Count drives both the column loop in FetchData and the split at 21 positions
        ' used for the down direction.
        _AryTNo = aryTNo

    End Sub

    ''' <summary>
    ''' Adds an empty row at the front and at the end of each of the nine value tables, so row 0
    ''' sits under "( D )" and shows empty text, and every original row moves down one index.
    ''' </summary>
    Private Sub MakeSourceDt()

        Dim rowSia As DataRow = _dtSia2.NewRow
        Dim rowSib As DataRow = _dtSib2.NewRow
        Dim rowV As DataRow = _dtV2.NewRow
        Dim rowSu As DataRow = _dtSu2.NewRow
        Dim rowP As DataRow = _dtP2.NewRow
        Dim rowFi As DataRow = _dtFi2.NewRow

        Dim rowVMax As DataRow = _dtVM.NewRow
        Dim rowPMax As DataRow = _dtPM.NewRow
        Dim rowFiMax As DataRow = _dtFiM.NewRow

        ' Each call adds another leading row, so the shift is exactly one index only when this
        ' runs once per report.
        _dtSia2.Rows.InsertAt(rowSia, 0)
        _dtSib2.Rows.InsertAt(rowSib, 0)
        _dtV2.Rows.InsertAt(rowV, 0)
        _dtSu2.Rows.InsertAt(rowSu, 0)
        _dtP2.Rows.InsertAt(rowP, 0)
        _dtFi2.Rows.InsertAt(rowFi, 0)

        _dtVM.Rows.InsertAt(rowVMax, 0)
        _dtPM.Rows.InsertAt(rowPMax, 0)
        _dtFiM.Rows.InsertAt(rowFiMax, 0)

        ' Rows.Add with no values appends a row of default column values, which FetchData turns
        ' into text through ToString.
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
#End Region

#Region "データフェッチ"


    ''' <summary>
    ''' The report calls this once per record. Record n shows column n of each table, with table row
    ''' i under tower label i.
    ''' </summary>
    Private Sub ARptR04VariousSituation_Type2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' Records are produced for _fetchCount 0 to Count, which is Count+1 records. Later calls
        ' only increment the counter and leave EOF as the event supplied it.
        If _fetchCount < _dtEnsen.Rows.Count + 1 Then
            eArgs.EOF = False

            If _dlgWait IsNot Nothing Then
                ' Progress is 1-based: the first record reports 1 and the last reports Count+1,
                ' the maximum set in ReportStart.
                _dlgWait.NowCount(_fetchCount + 1)
            End If

            Dim strNo As String
            ' i selects the table row and the two-digit control suffix; for example, i=0 fills
            ' txtTNo01, txtSia01 and the other 01 controls.
            For i As Integer = 0 To _AryTNo.Count - 1
                strNo = String.Format("{0:00}", i + 1)
                ' Tower labels and the group-footer maximum values are written only on the first
                ' record, taken from column 0 of _dtVM, _dtPM and _dtFiM.
                If _fetchCount = 0 Then
                    CType(Detail.Controls("txtTNo" + strNo), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(i).ToString
                    CType(GroupFooter2.Controls("txtTNoGF" + strNo), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(i).ToString
                    ' 鉄塔部分

                    ' 引留張力
                    CType(GroupFooter2.Controls("txtVMax" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtVM.Rows(i).Item(_fetchCount).ToString())

                    CType(GroupFooter2.Controls("txtPMax" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtPM.Rows(i).Item(_fetchCount).ToString())

                    ' フィルタ
                    CType(GroupFooter2.Controls("txtFiMax" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtFiM.Rows(i).Item(_fetchCount).ToString())
                End If


                ' SIa SIb V SU P F
                CType(Detail.Controls("txtSia" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSia2.Rows(i).Item(_fetchCount).ToString())

                ' This column is right-aligned to 7 characters, while the other value columns use
                ' 5.
                CType(Detail.Controls("txtSib" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtSib2.Rows(i).Item(_fetchCount).ToString())

                ' 鉄塔部分

                ' 引留張力
                CType(Detail.Controls("txtV" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtV2.Rows(i).Item(_fetchCount).ToString())

                CType(Detail.Controls("txtH" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSu2.Rows(i).Item(_fetchCount).ToString())

                CType(Detail.Controls("txtP" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtP2.Rows(i).Item(_fetchCount).ToString())

                ' フィルタ
                CType(Detail.Controls("txtFI" + strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtFi2.Rows(i).Item(_fetchCount).ToString())

                ' & binds looser than +, so _fetchCount + 1 is evaluated first; the third record
                ' shows "(3)".
                txtJyoutaiNo1.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
            Next

            ' For the up direction, records 0 to 20 index the position list by _fetchCount and
            ' later records by _fetchCount - 21. The index therefore stays within 0 to 20 only
            ' while Count is at most 41.
            Select Case _IstInputData.J01_jyoutai

                Case ParamJyoutai.Tenkai
                    ' 吊り金具退避時
                    '# 吊り金具
                    '### 吊り金車退避時の吊り金具位置出力
                    '//上り・下りの判断
                    If _Houkou = 0 Then
                        '****************** 吊り写真 ******************

                        If _fetchCount < 21 Then
                            Me.txtPosition1.Text = ClsCHR.CwPosTT(_fetchCount)
                            Me.txtPosition2.Text = ""
                        Else
                            Me.txtPosition1.Text = ClsCHR.CwPosAllTsuke
                            Me.txtPosition2.Text = ClsCHR.CwPosTT(_fetchCount - 21)
                        End If
                    Else '//ダウン方向
                        ' Records 0 to _AryTNo.Count-22 use index _fetchCount, and the rest use
                        ' 21-(_AryTNo.Count-_fetchCount), which reaches 20 on the last record.
                        ' With 25 labels, records 0-3 take 0-3 and records 4-24 take 0-20. With 21
                        ' labels or fewer the first range is empty; for example, 10 labels give
                        ' indexes 11 to 20.
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 1 - 21
                                Me.txtPosition1.Text = ""
                                Me.txtPosition2.Text = ClsCHR.CwPosTT(_fetchCount)

                            Case Else
                                Me.txtPosition1.Text = ClsCHR.CwPosTT(21 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = ClsCHR.CwPosAllTsuke

                        End Select
                    End If

                ' This uses the same split as the other states, with CwPosEN as the indexed text.
                ' CwPosAllHiki or CwPosAllTsuke fills the other label.
                Case ParamJyoutai.Ensen
                    '# 中張力調査（引込線付け線延線作業時）張力引き込み時
                    '# 引込線（展開引き込みや付け線延線を行う）
                    '****************** 延線エンドキャプスタン ******************
                    '//上り・下りの判断
                    If _Houkou = 0 Then

                        If _fetchCount < 21 Then
                            Me.txtPosition1.Text = ClsCHR.CwPosEN(_fetchCount)
                            Me.txtPosition2.Text = ClsCHR.CwPosAllHiki
                        Else
                            Me.txtPosition1.Text = ClsCHR.CwPosAllTsuke
                            Me.txtPosition2.Text = ClsCHR.CwPosEN(_fetchCount - 21)
                        End If
                    Else '//ダウン方向
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 1 - 21
                                Me.txtPosition1.Text = ClsCHR.CwPosAllHiki
                                Me.txtPosition2.Text = ClsCHR.CwPosEN(_fetchCount)

                            Case Else
                                Me.txtPosition1.Text = ClsCHR.CwPosEN(21 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = ClsCHR.CwPosAllTsuke

                        End Select
                    End If


                ' This uses the same split as Tenkai, but with CwPosTK as the indexed text, and
                ' the blank side and the CwPosAllTsuke side are swapped.
                Case ParamJyoutai.Kaisyuu
                    '# 吊り金具回収時
                    '# 吊り金具
                    '### 吊り金具退避時の吊り金具位置出力
                    '//上り・下りの判断
                    If _Houkou = 0 Then
                        '****************** 吊り写真 ******************

                        If _fetchCount < 21 Then
                            Me.txtPosition1.Text = ClsCHR.CwPosTK(_fetchCount)
                            Me.txtPosition2.Text = ClsCHR.CwPosAllTsuke
                        Else
                            Me.txtPosition1.Text = ""
                            Me.txtPosition2.Text = ClsCHR.CwPosTK(_fetchCount - 21)
                        End If
                    Else '//ダウン方向
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 1 - 21
                                Me.txtPosition1.Text = ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = ClsCHR.CwPosTK(_fetchCount)

                            Case Else
                                Me.txtPosition1.Text = ClsCHR.CwPosTK(21 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = ""

                        End Select
                    End If

            End Select

        End If
        ' Incremented on every call, including calls after the last record.
        _fetchCount += 1
    End Sub
#End Region

End Class
