' Builds an unbound ActiveReports report that prints one detail record per step, showing a row of
' tower labels, each tower's value from _dtHukaKeisuu for that step, and three position bands. The
' constructor pulls shared state from the main and sub forms. ReportStart writes the header,
' builds the tower label list with MakeTNo and sizes the bands. FetchData then runs once per
' record, with _fetchCount as the step index. It fills the values and the position strings that
' suit the work state and the direction, so MakeTNo must finish before the first fetch.
Partial Public Class ARptR05HukaKeisuu_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' The report reads its data from the forms' shared instances, so those forms must already
        ' hold the input data, the tower table and the calculation results before this report is
        ' created.
        _IstFrmRMain = FrmRMain.IstFrmRMain
        _IstFrmRsub = FrmRSub.IstFrmRSub
        _IstInputData = _IstFrmRMain.InputValueData
        _IstCalcR = _IstFrmRMain.IstCalcR
        _PrintTani = _IstFrmRsub.IsPrintTani
        _dtEnsen = _IstFrmRMain.DtEnsen
        _dtHukaKeisuu = _IstCalcR.DtHukaKeisuu

        ' Each work state keeps its direction in its own input field; for any other state _Houkou
        ' is left unchanged.
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                _Houkou = _IstInputData.TTS03_TenkaiHoukou
            Case ParamJyoutai.Ensen
                _Houkou = _IstInputData.ENS03_EnsenHoukou
            Case ParamJyoutai.Kaisyuu
                _Houkou = _IstInputData.TKS03_KaisyuuHoukou
        End Select
        _dlgWait = dlgWait.IstDialogWait
    End Sub

    Private Sub ARptR05HukaKeisuu_Type3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        If _dlgWait IsNot Nothing Then
            ' There is one wait-dialog step per record: the tower row count plus one, which
            ' matches the limit in FetchData.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1
        End If
        txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"
            Case ParamJyoutai.Ensen
                ' Both branches of each test build the same text, so the header depends only on
                ' the two type names.
                If _IstInputData.ENS02_HikisenRD = 0 Then
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString & ") ← "
                Else
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString & ") ← "
                End If
                If _IstInputData.ENS02_TsukesenRD = 0 Then
                    txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString & ") 延 線 時 >>"
                Else
                    txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString & ") 延 線 時 >>"
                End If
            Case ParamJyoutai.Kaisyuu
                txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"
        End Select
        ' @1 becomes the line name and @2 becomes the row count minus one; for example, 25 rows
        ' print 24.
        txtLineNameTCount.Text = txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)
        ' This must run before the width calculation below, which reads _AryTNo.Count.
        MakeTNo()
        ' With a nonzero direction, the bands are right-to-left, which matches FetchData filling
        ' band 3 first in that case.
        If _Houkou <> 0 Then
            txtPosition1.RightToLeft = True
            txtPosition2.RightToLeft = True
            txtPosition3.RightToLeft = True
        End If
        Dim txtTNoLast As DataDynamics.ActiveReports.TextBox
        Dim txtTNoFirst As DataDynamics.ActiveReports.TextBox
        txtTNoFirst = CType(Detail.Controls("txtTNo01"), DataDynamics.ActiveReports.TextBox)
        txtTNoLast = CType(Detail.Controls("txtTNo" & String.Format("{0:00}", _AryTNo.Count)), DataDynamics.ActiveReports.TextBox)
        ' This stretches band 3 from the left edge of txtTNo01 to the right edge of the last label
        ' box. Detail must hold a txtTNo box for every label, or the lookup finds nothing.
        txtPosition3.Width = txtTNoLast.Location.X - txtTNoFirst.Location.X + txtTNoLast.Width
    End Sub

    ''' <summary>
    ''' Builds the label list: "( D )", one tower number for each row, then "( E )".
    ''' </summary>
    Private Sub MakeTNo()
        Dim Ary As New ArrayList

        For Idx As Integer = 0 To _dtEnsen.Rows.Count
            If Idx = 0 Then
                Ary.Add("( D )")
            ElseIf Idx = _dtEnsen.Rows.Count Then
                Ary.Add("( E )")
            ElseIf Idx = 20 Then
                Ary.Add(_dtEnsen.Rows(Idx - 1)("鉄塔番号"))
                Ary.Add(_dtEnsen.Rows(Idx - 1)("鉄塔番号"))
            ElseIf Idx = 40 Then
                Ary.Add(_dtEnsen.Rows(Idx - 1)("鉄塔番号"))
                Ary.Add(_dtEnsen.Rows(Idx - 1)("鉄塔番号"))
            Else
                Ary.Add(_dtEnsen.Rows(Idx - 1)("鉄塔番号"))
            End If
        Next
        _AryTNo = Ary
    End Sub

    '''--------------------------------------------------------------------------------------------
    ''' <summary>
    '''     引　数 : eArgs 	FetchEventArgs型
    ''' </summary>
    '''--------------------------------------------------------------------------------------------
    Private _fetchCount As Integer = 0
    ''' <summary>
    ''' The report calls this once per record. Each call is one step, and _fetchCount, which starts
    ''' at zero, selects the data column and the position strings.
    ''' </summary>
    Private Sub ARptR05HukaKeisuu_Type3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
        ' Only the first row count plus one calls set EOF to False. Calls after that fall through,
        ' which ends the detail records.
        If _fetchCount < _dtEnsen.Rows.Count + 1 Then
            eArgs.EOF = False
            If _dlgWait IsNot Nothing Then _dlgWait.NowCount(_fetchCount + 1)
            Dim StrNo As String
            For Idx As Integer = 0 To _AryTNo.Count - 1
                StrNo = String.Format("{0:00}", Idx + 1)
                ' The tower labels are the same on every record, so they are written only on the
                ' first fetch, and the boxes keep that text afterwards.
                If _fetchCount = 0 Then
                    CType(Detail.Controls("txtTNo" & StrNo), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(Idx).ToString
                End If
                Select Case Idx
                    ' Only indexes below the row count have a row in _dtHukaKeisuu. The row is
                    ' picked by label position and the column by step, and each value is
                    ' right-aligned in five characters.
                    Case 0 To _dtEnsen.Rows.Count - 1
                        CType(Detail.Controls("txtHK" & StrNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtHukaKeisuu.Rows(Idx)(_fetchCount).ToString)
                End Select
                ' This shows the step number counting from one; for example, _fetchCount 0 prints
                ' "(1)".
                txtJyoutaiNo1.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"
            Next
            Select Case _IstInputData.J01_jyoutai
                Case ParamJyoutai.Tenkai

                    ' In the forward direction, steps 0 to 20 use band 1, 21 to 40 use band 2 and
                    ' later steps use band 3. The index restarts in each band, so step 25 gives
                    ' band 2 CwPosTT(5). Bands already passed show the all-Tsuke string.
                    If _Houkou = 0 Then
                        Select Case _fetchCount
                            Case 0 To 20
                                txtPosition1.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                                txtPosition2.Text = ""
                                txtPosition3.Text = ""
                            Case 21 To 40
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition2.Text = Cls.ClsCHR.CwPosTT(_fetchCount - 20)
                                txtPosition3.Text = ""
                            Case Else
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition3.Text = Cls.ClsCHR.CwPosTT(_fetchCount - 40)
                        End Select
                    Else
                        ' In the reverse direction, the bands are measured back from the label
                        ' count. Take 47 rows, which give 50 labels. Steps 0 to 7 put
                        ' CwPosTT(step) in band 3. Steps 8 to 27 use band 2 with index step−7, so
                        ' step 8 gives 1. Later steps use band 1 with index step−27.
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 43
                                txtPosition1.Text = ""
                                txtPosition2.Text = ""
                                txtPosition3.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 23
                                txtPosition1.Text = ""
                                txtPosition2.Text = Cls.ClsCHR.CwPosTT(43 - (_AryTNo.Count - _fetchCount))
                                txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case Else
                                txtPosition1.Text = Cls.ClsCHR.CwPosTT(23 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                        End Select
                    End If
                Case ParamJyoutai.Ensen
                    ' This is the forward layout again, but bands not yet reached show the
                    ' all-Hiki string and bands passed show the all-Tsuke string.
                    If _Houkou = 0 Then
                        Select Case _fetchCount
                            Case 0 To 20
                                txtPosition1.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllHiki
                                txtPosition3.Text = Cls.ClsCHR.CwPosAllHiki
                            Case 21 To 40
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition2.Text = Cls.ClsCHR.CwPosEN(_fetchCount - 20)
                                txtPosition3.Text = Cls.ClsCHR.CwPosAllHiki
                            Case Else
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition3.Text = Cls.ClsCHR.CwPosEN(_fetchCount - 40)
                        End Select
                    Else
                        ' This mirrors the reverse ranges above: the all-Hiki string fills the
                        ' bands to the left of the active one, and the all-Tsuke string fills the
                        ' bands already passed.
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 43
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllHiki
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllHiki
                                txtPosition3.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 23
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllHiki
                                txtPosition2.Text = Cls.ClsCHR.CwPosEN(43 - (_AryTNo.Count - _fetchCount))
                                txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case Else
                                txtPosition1.Text = Cls.ClsCHR.CwPosEN(23 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                        End Select
                    End If
                Case ParamJyoutai.Kaisyuu
                    ' In this state, bands not yet reached show the all-Tsuke string and bands
                    ' already passed are blank, the reverse of the Tenkai case.
                    If _Houkou = 0 Then
                        Select Case _fetchCount
                            Case 0 To 20
                                txtPosition1.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case 21 To 40
                                txtPosition1.Text = ""
                                txtPosition2.Text = Cls.ClsCHR.CwPosTK(_fetchCount - 20)
                                txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case Else
                                txtPosition1.Text = ""
                                txtPosition2.Text = ""
                                txtPosition3.Text = Cls.ClsCHR.CwPosTK(_fetchCount - 40)
                        End Select
                    Else
                        ' In the reverse direction, the all-Tsuke string fills the bands still to
                        ' come on the left and blanks fill the bands passed on the right.
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 43
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition3.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 23
                                txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                txtPosition2.Text = Cls.ClsCHR.CwPosTK(43 - (_AryTNo.Count - _fetchCount))
                                txtPosition3.Text = ""
                            Case Else
                                txtPosition1.Text = Cls.ClsCHR.CwPosTK(23 - (_AryTNo.Count - _fetchCount))
                                txtPosition2.Text = ""
                                txtPosition3.Text = ""
                        End Select
                    End If
            End Select

        End If
        ' The count goes up on every call, including the one that ends the report, so the next
        ' step always reads the next column.
        _fetchCount += 1
    End Sub

End Class
