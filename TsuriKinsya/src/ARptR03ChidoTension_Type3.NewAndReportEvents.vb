' Fills an ActiveReports report without data binding, writing values into fixed, numbered text
' boxes. The constructor reads the input values, the direction and the unit-specific tables
' through FrmRMain.IstFrmRMain and FrmRSub.IstFrmRSub. ReportStart writes the header texts, then
' builds the tower label list and the tables with duplicated rows. FetchData then emits one detail
' record per step, reading column _fetchCount of each table into one box per label index. MakeTNo
' and MakeSourceDt both add an extra entry at positions 20 and 40, which keeps label indices and
' table row indices aligned. They must run before the first fetch.
Imports Gslsn08.Sys

Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバ変数"


    ''' <summary>
    ''' Step counter for FetchData. It is the zero-based record number and also the column index
    ''' read from every table. It starts at 0 and is incremented after each fetch.
    ''' </summary>
    Private _fetchCount As Integer = 0

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' Everything is read from the main and sub form instances, so those must already hold their
    ''' values when the report is created. The seven tables are requested from the calculation
    ''' object in the unit chosen on the sub form.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'この呼び出しはデザイナーで必要です。
        InitializeComponent()

        '入力された値を取得する
        _IstFrmRMain = FrmRMain.IstFrmRMain
        _IstFrmRsub = FrmRSub.IstFrmRSub
        '入力データクラスを取得する
        _IstInputData = _IstFrmRMain.InputValueData

        _IstCalcR = _IstFrmRMain.IstCalcR

        _PrintTani = _IstFrmRsub.IsPrintTani

        _dtEnsen = _IstFrmRMain.DtEnsen

        _dtTsa2 = _IstCalcR.DtTsa2(_PrintTani)
        _dtTsb2 = _IstCalcR.DtTsb2(_PrintTani)
        _dtTo2 = _IstCalcR.DtTo2(_PrintTani)
        _dtDip2 = _IstCalcR.DtDip2(_PrintTani)
        _dtR2 = _IstCalcR.DtR2(_PrintTani)
        _dtD2M = _IstCalcR.DtD2m(_PrintTani)
        _dtL2M = _IstCalcR.DtL2m(_PrintTani)

        ' _Houkou takes the direction field of the current state. For any other state value it is
        ' not assigned here. A nonzero value later switches the position boxes to right-to-left
        ' with reversed step bands.
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                _Houkou = _IstInputData.TTS03_TenkaiHoukou
            Case ParamJyoutai.Ensen
                _Houkou = _IstInputData.ENS03_EnsenHoukou
            Case ParamJyoutai.Kaisyuu
                _Houkou = _IstInputData.TKS03_KaisyuuHoukou
        End Select

        ' May be Nothing; both uses below check for that first.
        _dlgWait = dlgWait.IstDialogWait

    End Sub
#End Region

#Region "ReportStart"
    ''' <summary>
    ''' Runs once before any FetchData call. MakeTNo and MakeSourceDt must run here, because
    ''' FetchData indexes _AryTNo and the duplicated tables from its first call.
    ''' </summary>
    Private Sub ARptR03ChidoTension_Type3_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart
        If Not _dlgWait Is Nothing Then
            ' One progress step per record. Steps 0 through N give N+1 records, which matches the
            ' limit checked in FetchData.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1
        End If
        txtTime.Text = ConvertSn.DateTimeJpn()

        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                Me.txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"
            Case ParamJyoutai.Ensen
                If _IstInputData.ENS02_HikisenRD = 0 Then
                    Me.txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString & ") ← "
                Else
                    Me.txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString & ") ← "
                End If

                If _IstInputData.ENS02_TsukesenRD = 0 Then
                    Me.txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString & ") 延 線 時 >>"
                Else
                    Me.txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString & ") 延 線 時 >>"
                End If
            Case ParamJyoutai.Kaisyuu
                Me.txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"
        End Select

        ' @1 becomes the line name and @2 the tower row count minus one, e.g. 46 rows print as 45.
        Me.txtLineNameTCount.Text = Me.txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)

        ' The wind value inserted into the second explanation line comes from the input field of
        ' the current state, and the third line gets the label for that state.
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                Me.txtExplain2.Text = txtExplain2.Text.Replace("@@", _IstInputData.TTS03_SGKentouWind)
                Me.txtExplain3.Text = "【R：連結ロープの牽引力[@@@]　　　　　　　　　　　　　　　　　　　　 】"
            Case ParamJyoutai.Ensen
                Me.txtExplain2.Text = txtExplain2.Text.Replace("@@", _IstInputData.ENS03_SGKentouWind)
                Me.txtExplain3.Text = "【R：延 線 張 力[@@@]　　　　　　　　　　　　　　　　　　　　　　　　】"
            Case ParamJyoutai.Kaisyuu
                Me.txtExplain2.Text = txtExplain2.Text.Replace("@@", _IstInputData.TKS03_SGKentouWind)
                Me.txtExplain3.Text = "【R：連結ロープの牽引力[@@@]　　　　　　　　　　　　　　　　　　　　 】"
        End Select

        ' The @@@ unit placeholder follows the same flag that selected the tables: True prints kN
        ' and False prints kgf.
        If _PrintTani = True Then
            Me.txtExplain1.Text = Me.txtExplain1.Text.Replace("@@@", "kN ")
            Me.txtExplain3.Text = Me.txtExplain3.Text.Replace("@@@", "kN ")
        Else
            Me.txtExplain1.Text = Me.txtExplain1.Text.Replace("@@@", "kgf")
            Me.txtExplain3.Text = Me.txtExplain3.Text.Replace("@@@", "kgf")
        End If

        '鉄塔番号格納用の配列生成
        MakeTNo()
        'SourceDataTable生成
        MakeSourceDt()

        ' For the reverse direction the three position boxes are written right-to-left, matching
        ' the reversed bands in FetchData.
        If _Houkou <> 0 Then
            Me.txtPosition1.RightToLeft = True
            Me.txtPosition2.RightToLeft = True
            Me.txtPosition3.RightToLeft = True
        End If

        Dim txtTNo01 As DataDynamics.ActiveReports.TextBox = DirectCast(Detail.Controls("txtTNo01"), DataDynamics.ActiveReports.TextBox)
        ' The last label box is found by the two-digit entry count, e.g. 48 entries gives
        ' txtTNo48, so Detail must contain a box with that name.
        Dim txtTNoEnd As DataDynamics.ActiveReports.TextBox = DirectCast(Detail.Controls("txtTNo" & String.Format("{0:00}", _AryTNo.Count)), DataDynamics.ActiveReports.TextBox)

        ' Stretches txtPosition3 from the left edge of the first label box to the right edge of
        ' the last one.
        txtPosition3.Width = txtTNoEnd.Location.X - txtTNo01.Location.X + txtTNoEnd.Width

    End Sub
#End Region

#Region "鉄塔番号表示用の配列生成"
    ''' <summary>
    ''' Builds the column labels. Label i comes from _dtEnsen row i-1, with '( D )' at index 0 and
    ''' '( E )' at index Count in place of the last row's tower number. The loop runs Count+1 times.
    ''' </summary>
    Private Sub MakeTNo()

        '結果返却用配列生成
        Dim aryTNo As New ArrayList

        '鉄塔数分繰り返し
        For i As Integer = 0 To _dtEnsen.Rows.Count()
            '0の場合
            If i = 0 Then
                aryTNo.Add("( D )")
            ElseIf i = _dtEnsen.Rows.Count() Then
                aryTNo.Add("( E )")
            ElseIf i = 20 Then
                ' At i = 20 and i = 40 the same tower number is added twice, matching the rows
                ' MakeSourceDt inserts. With 45 rows the list holds 46 + 2 = 48 entries. If 20 or
                ' 40 equals the row count, '( E )' is added instead and there is no duplicate.
                aryTNo.Add(_dtEnsen.Rows(i - 1)("鉄塔番号"))
                aryTNo.Add(_dtEnsen.Rows(i - 1)("鉄塔番号"))
            ElseIf i = 40 Then
                aryTNo.Add(_dtEnsen.Rows(i - 1)("鉄塔番号"))
                aryTNo.Add(_dtEnsen.Rows(i - 1)("鉄塔番号"))
            Else
                aryTNo.Add(_dtEnsen.Rows(i - 1)("鉄塔番号"))
            End If
        Next

        '呼び元へ返却
        _AryTNo = aryTNo

    End Sub
#End Region

#Region "DataTable生成(Preview用)"
    ''' <summary>
    ''' Duplicates rows 20 and 40 of the Tsa2, Tsb2 and R2 tables so that their row indices line up
    ''' with the repeated labels in _AryTNo. The other tables are not changed. Each of the three
    ''' tables must have a row at index 40.
    ''' </summary>
    Private Sub MakeSourceDt()

        'No20=0用の行作成
        Dim NewdtTsa2Row_0 As DataRow = _dtTsa2.NewRow
        Dim NewdtTsb2Row_0 As DataRow = _dtTsb2.NewRow
        Dim NewdtR2Row_0 As DataRow = _dtR2.NewRow

        'No40=0用の行作成
        Dim NewdtTsa2Row_00 As DataRow = _dtTsa2.NewRow
        Dim NewdtTsb2Row_00 As DataRow = _dtTsb2.NewRow
        Dim NewdtR2Row_00 As DataRow = _dtR2.NewRow

        '追加用の行に値をコピー
        For i As Integer = 0 To NewdtTsa2Row_0.Table.Columns.Count - 1
            ' All copies are filled before either insertion, so they hold the original rows 20 and
            ' 40.
            NewdtTsa2Row_0(i) = _dtTsa2.Rows(20)(i)
            NewdtTsb2Row_0(i) = _dtTsb2.Rows(20)(i)
            NewdtR2Row_0(i) = _dtR2.Rows(20)(i)

            NewdtTsa2Row_00(i) = _dtTsa2.Rows(40)(i)
            NewdtTsb2Row_00(i) = _dtTsb2.Rows(40)(i)
            NewdtR2Row_00(i) = _dtR2.Rows(40)(i)
        Next

        'テーブルに追加
        _dtTsa2.Rows.InsertAt(NewdtTsa2Row_00, 40)
        _dtTsb2.Rows.InsertAt(NewdtTsb2Row_00, 40)
        _dtR2.Rows.InsertAt(NewdtR2Row_00, 40)

        _dtTsa2.Rows.InsertAt(NewdtTsa2Row_0, 20)
        _dtTsb2.Rows.InsertAt(NewdtTsb2Row_0, 20)
        _dtR2.Rows.InsertAt(NewdtR2Row_0, 20)

    End Sub
#End Region

#Region " MyReport_FetchData "
    ''' <summary>
    ''' Called for each detail record. While _fetchCount is below N+1 it sets EOF to False and fills
    ''' the numbered boxes from column _fetchCount. Past that limit EOF is left as the report passed
    ''' it.
    ''' </summary>
    Private Sub ARptR03ChidoTension_Type3_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles MyBase.FetchData
        If _fetchCount < (_dtEnsen.Rows.Count + 1) Then

            eArgs.EOF = False

            If Not _dlgWait Is Nothing Then
                ' Reports 1 through N+1 to the wait dialog, against the maximum set in
                ' ReportStart.
                _dlgWait.NowCount(_fetchCount + 1)
            End If

            Dim S_No As String

            For L_No As Integer = 0 To _AryTNo.Count - 1

                ' Label index 0 maps to box suffix 01, so each box number is L_No+1 with two
                ' digits.
                S_No = String.Format("{0:00}", L_No + 1)

                ' Tower labels are the same on every record, so the detail and footer label boxes
                ' are written only on the first fetch.
                If _fetchCount = 0 Then
                    DirectCast(Detail.Controls("txtTNo" & S_No), DataDynamics.ActiveReports.TextBox).Text = _AryTNo.Item(L_No).ToString
                    DirectCast(GroupFooter2.Controls("txtTNoGF" & S_No), DataDynamics.ActiveReports.TextBox).Text = _AryTNo.Item(L_No).ToString
                End If

                DirectCast(Detail.Controls("txtTsa" & S_No), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsa2.Rows(L_No).Item(_fetchCount).ToString)
                DirectCast(Detail.Controls("txtTsb" & S_No), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTsb2.Rows(L_No).Item(_fetchCount).ToString)
                ' A zero R value leaves the box empty instead of printing 0.
                If Convert.ToDouble(_dtR2.Rows(L_No).Item(_fetchCount)) = 0 Then
                    DirectCast(Detail.Controls("txtR" & S_No), DataDynamics.ActiveReports.TextBox).Text = ""
                Else
                    DirectCast(Detail.Controls("txtR" & S_No), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtR2.Rows(L_No).Item(_fetchCount).ToString)
                End If

                Select Case L_No
                    ' To and Dip are written only for L_No below the _dtEnsen row count. Boxes at
                    ' higher label indices keep their previous text.
                    Case 0 To _dtEnsen.Rows.Count - 1
                        DirectCast(Detail.Controls("txtTo" & S_No), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo2.Rows(L_No).Item(_fetchCount).ToString)
                        DirectCast(Detail.Controls("txtDip" & S_No), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip2.Rows(L_No).Item(_fetchCount).ToString)

                        If _fetchCount = 0 Then
                            ' DipMax and Lmax read column 0 only and are set once, on the first
                            ' fetch.
                            DirectCast(GroupFooter2.Controls("txtDipMax" & S_No), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtD2M.Rows(L_No).Item(0).ToString)
                            DirectCast(GroupFooter2.Controls("txtLmax" & S_No), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtL2M.Rows(L_No).Item(0).ToString)
                        End If
                End Select

                ' The step number is shown one-based, e.g. step 0 prints (1).
                Me.txtJyoutaiNo1.Text = "(" & (_fetchCount + 1) & ")"
                Me.txtJyoutaiNo2.Text = "(" & (_fetchCount + 1) & ")"
                Me.txtJyoutaiNo3.Text = "(" & (_fetchCount + 1) & ")"

            Next

            'ポジション文字列設定
            Select Case _IstInputData.J01_jyoutai
                Case ParamJyoutai.Tenkai
                    ' With _Houkou = 0 the boxes fill left to right. Steps 0–20 use box 1, steps
                    ' 21–40 use box 2 with the step minus 20, and later steps use box 3 with the
                    ' step minus 40. For example, step 25 puts CwPosTT(5) in box 2 and
                    ' CwPosAllTsuke in box 1.
                    If _Houkou = 0 Then
                        Select Case _fetchCount
                            Case 0 To 20
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                                Me.txtPosition2.Text = ""
                                Me.txtPosition3.Text = ""
                            Case 21 To 40
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosTT(_fetchCount - 20)
                                Me.txtPosition3.Text = ""
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosTT(_fetchCount - 40)
                        End Select
                    Else
                        ' Otherwise the bands count back from the label count. With 48 labels,
                        ' steps 0–5 go to box 3 as CwPosTT(step), steps 6–25 go to box 2 as
                        ' CwPosTT(step-5), and steps from 26 on go to box 1 as CwPosTT(step-25),
                        ' so step 45 gives CwPosTT(20).
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 43
                                Me.txtPosition1.Text = ""
                                Me.txtPosition2.Text = ""
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosTT(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 23
                                Me.txtPosition1.Text = ""
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosTT(43 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosTT(23 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                        End Select
                    End If
                ' Ensen uses the same step bands with CwPosEN. The boxes not holding the current
                ' step get CwPosAllTsuke or CwPosAllHiki instead of the blanks used for Tenkai.
                Case ParamJyoutai.Ensen
                    If _Houkou = 0 Then
                        Select Case _fetchCount
                            Case 0 To 20
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllHiki
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosAllHiki
                            Case 21 To 40
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosEN(_fetchCount - 20)
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosAllHiki
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosEN(_fetchCount - 40)
                        End Select
                    Else
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 43
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllHiki
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllHiki
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosEN(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 23
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllHiki
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosEN(43 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosEN(23 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                        End Select
                    End If
                ' Kaisyuu uses the same bands with CwPosTK. Here the boxes not holding the current
                ' step get CwPosAllTsuke or are blanked, in a different arrangement from Tenkai.
                Case ParamJyoutai.Kaisyuu
                    If _Houkou = 0 Then
                        Select Case _fetchCount
                            Case 0 To 20
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case 21 To 40
                                Me.txtPosition1.Text = ""
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosTK(_fetchCount - 20)
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosAllTsuke
                            Case Else
                                Me.txtPosition1.Text = ""
                                Me.txtPosition2.Text = ""
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosTK(_fetchCount - 40)
                        End Select
                    Else
                        Select Case _fetchCount
                            Case 0 To _AryTNo.Count - 43
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition3.Text = Cls.ClsCHR.CwPosTK(_fetchCount)
                            Case _AryTNo.Count - 42 To _AryTNo.Count - 23
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosAllTsuke
                                Me.txtPosition2.Text = Cls.ClsCHR.CwPosTK(43 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition3.Text = ""
                            Case Else
                                Me.txtPosition1.Text = Cls.ClsCHR.CwPosTK(23 - (_AryTNo.Count - _fetchCount))
                                Me.txtPosition2.Text = ""
                                Me.txtPosition3.Text = ""
                        End Select
                    End If
            End Select
        End If

        ' Incremented on every call, including calls past the limit.
        _fetchCount = _fetchCount + 1

    End Sub
#End Region

End Class
