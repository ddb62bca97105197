' Fills an ActiveReports report that tabulates tension and dip values for each tower or span
' across a series of states of the operation (pulley deployment, stringing or pulley recovery).
' ReportStart runs first: it writes the heading and explanatory text for the selected operation,
' picks kN or kgf, builds the tower label list in _AryTNo through MakeTNo, and sizes the position
' caption. Each later FetchData call supplies one detail row for state _fetchCount, reading column
' _fetchCount of the pre-arranged tables (_dtTsa2, _dtTsb2, _dtR2, _dtTo2, _dtDip2), where table
' row iRsyu maps to column control suffix iRsyu+1. _fetchCount and _AryTNo are shared between the
' two handlers, so MakeTNo must run before the first fetch.
Option Strict Off
Option Explicit On

Imports System.Math
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports Cls.Report.Common
Imports Cls.Report.Tensei

Partial Public Class ARptR03ChidoTension_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバー変数宣言"


#End Region

#Region "ｿｰｽ読み込み"
    Private Sub ARptR03ChidoTension_Type1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '待機フォーム
        If _dlgWait IsNot Nothing Then
            ' The progress maximum is N+1 for N rows in _dtEnsen, which is the number of times
            ' FetchData supplies a row.
            _dlgWait.MaxJyoutaiCount = _dtEnsen.Rows.Count + 1
        End If

        '計算時間
        Me.txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn

        '点検時の状態
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai '金車展開（点検）
                Me.txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"

            ' The stringing heading is built in two parts: the pulling-line name first, then the
            ' attached-line name is appended.
            Case ParamJyoutai.Ensen '延線（点検）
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

            Case ParamJyoutai.Kaisyuu '金車回収（点検）
                Me.txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"

        End Select

        '埋め込み文字(回線数)
        Me.txtLineNameTCount.Text = Me.txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_dtEnsen.Rows.Count - 1).ToString)

        '埋め込み文字(工事用電線時)
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai '金車展開（点検）
                ' Only the "@@" wind placeholder is filled here; the "@@@" unit placeholder
                ' written into txtExplain3 is filled later by the unit block.
                Me.txtExplain2.Text = Me.txtExplain2.Text.Replace("@@", _IstInputData.TTS03_SGKentouWind)
                Me.txtExplain3.Text = "【R：連結ロープの牽引力[@@@]　　　　　　　　　　　　　　　　　　　　 】"

            Case ParamJyoutai.Ensen  '延線（点検）
                Me.txtExplain2.Text = Me.txtExplain2.Text.Replace("@@", _IstInputData.ENS03_SGKentouWind)
                Me.txtExplain3.Text = "【R：延 線 張 力[@@@]　　　　　　　　　　　　　　　　　　　　　　　　】"

            Case ParamJyoutai.Kaisyuu '金車回収（点検）
                Me.txtExplain2.Text = Me.txtExplain2.Text.Replace("@@", _IstInputData.TKS03_SGKentouWind)
                Me.txtExplain3.Text = "【R：連結ロープの牽引力[@@@]　　　　　　　　　　　　　　　　　　　　 】"

        End Select

        '単位（Ｔ） 強制的に単位統一
        If _PrintTani Then  'ＫＮ

            Me.txtExplain1.Text = Me.txtExplain1.Text.Replace("@@@", "kN ")
            Me.txtExplain3.Text = Me.txtExplain3.Text.Replace("@@@", "kN ")

        Else   'ｋｇｆ
            Me.txtExplain1.Text = Me.txtExplain1.Text.Replace("@@@", "kgf")
            Me.txtExplain3.Text = Me.txtExplain3.Text.Replace("@@@", "kgf")

        End If

        '鉄塔番号を作成する
        Call MakeTNo()

        '位置（方向）
        Dim iHoukou As Integer

        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai '金車展開（点検）
                iHoukou = _IstInputData.TTS03_TenkaiHoukou

            Case ParamJyoutai.Ensen '延線（点検）
                iHoukou = _IstInputData.ENS03_EnsenHoukou

            Case ParamJyoutai.Kaisyuu '金車回収（点検）
                iHoukou = _IstInputData.TKS03_KaisyuuHoukou

        End Select

        ' A non-zero direction for the active operation sets the position caption to
        ' right-to-left.
        If iHoukou <> 0 Then
            Me.txtPosition.RightToLeft = True

        End If

        ' For up to 19 spans the caption is stretched from the first tower label to the last one,
        ' txtTNo{N+1}; for example N=5 spans from txtTNo01 to txtTNo06. Larger counts keep the
        ' designed width.
        If _dtEnsen.Rows.Count - 1 <= 19 Then
            Dim txt1 As DataDynamics.ActiveReports.TextBox
            Dim txt2 As DataDynamics.ActiveReports.TextBox
            txt1 = GroupHeader2.Controls("txtTNo01")
            txt2 = GroupHeader2.Controls("txtTNo" & String.Format("{0:00}", (_dtEnsen.Rows.Count + 1)))
            Me.txtPosition.Width = txt2.Location.X - txt1.Location.X + txt2.Width
        End If

    End Sub

    ''' <summary>
    ''' Builds N+1 labels for N rows: "( D )" first, "( E )" last, and the "鉄塔番号" values of rows 0
    ''' to N-2 between them. For example, with N=3 the list is D, row 0, row 1, E.
    ''' </summary>
    Private Sub MakeTNo()
        Dim al As New ArrayList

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

    Private Sub MakeSourceDt()

    End Sub
#End Region

#Region "データセット設定"
    ''' <summary>
    ''' Each call fills one detail row, the state at index _fetchCount, and clears EOF while
    ''' _fetchCount is below N+1, so exactly N+1 rows are produced.
    ''' </summary>
    Private Sub ARptR03ChidoTension_Type1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        '状態数分のデータがあるかチェック
        If _fetchCount < _dtEnsen.Rows.Count + 1 Then
            eArgs.EOF = False

            '待機フォーム
            If _dlgWait IsNot Nothing Then
                ' The wait form shows the one-based number of the state being fetched.
                _dlgWait.NowCount(_fetchCount + 1)
            End If

            Dim key As String

            '状態数分
            For iRsyu As Integer = 0 To _dtEnsen.Rows.Count

                ' The control suffix is the two-digit, one-based column number, so iRsyu 0 fills
                ' txtTsa01 and iRsyu N fills the (N+1)th column.
                key = String.Format("{0:00}", iRsyu + 1)

                ' Tower labels in the group header and footer are fixed for the whole report, so
                ' they are written only on the first fetch.
                If _fetchCount = 0 Then
                    DirectCast(GroupHeader2.Controls("txtTNo" & key), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(iRsyu).ToString
                    DirectCast(GroupFooter2.Controls("txtTNoGF" & key), DataDynamics.ActiveReports.TextBox).Text = _AryTNo(iRsyu).ToString
                End If

                DirectCast(Detail.Controls("txtTsa" & key), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsa2.Rows(iRsyu).Item(_fetchCount).ToString)

                DirectCast(Detail.Controls("txtTsb" & key), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTsb2.Rows(iRsyu).Item(_fetchCount).ToString)

                ' A zero R value is printed as an empty cell rather than as 0.
                If Convert.ToDouble(_dtR2.Rows(iRsyu).Item(_fetchCount)) = 0 Then
                    DirectCast(Detail.Controls("txtR" & key), DataDynamics.ActiveReports.TextBox).Text = ""
                Else
                    DirectCast(Detail.Controls("txtR" & key), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtR2.Rows(iRsyu).Item(_fetchCount).ToString)
                End If

                Select Case iRsyu
                    ' To and dip values exist per span, so only columns 0 to N-1 are filled; the
                    ' extra (N+1)th column carries only Tsa, Tsb and R.
                    Case 0 To _dtEnsen.Rows.Count - 1

                        DirectCast(Detail.Controls("txtTo" & key), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo2.Rows(iRsyu).Item(_fetchCount).ToString)

                        DirectCast(Detail.Controls("txtDip" & key), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip2.Rows(iRsyu).Item(_fetchCount).ToString)

                        ' Maximum dip and maximum length come from the first column of their
                        ' tables and do not depend on the state, so they are written to the footer
                        ' once.
                        If _fetchCount = 0 Then
                            DirectCast(GroupFooter2.Controls("txtDipMax" & key), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtD2M.Rows(iRsyu).Item(0).ToString)

                            DirectCast(GroupFooter2.Controls("txtLmax" & key), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtL2M.Rows(iRsyu).Item(0).ToString)

                        End If

                End Select

                Me.txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"

            Next iRsyu

            ' The position caption for the current state comes from a per-operation text lookup
            ' indexed by _fetchCount.
            Select Case _IstInputData.J01_jyoutai
                Case ParamJyoutai.Tenkai '金車展開（点検）
                    Me.txtPosition.Text = Cls.ClsCHR.CwPosTT(_fetchCount)

                Case ParamJyoutai.Ensen '延線（点検）
                    Me.txtPosition.Text = Cls.ClsCHR.CwPosEN(_fetchCount)

                Case ParamJyoutai.Kaisyuu '金車回収（点検）
                    Me.txtPosition.Text = Cls.ClsCHR.CwPosTK(_fetchCount)

            End Select
        End If

        ' The counter advances on every call, including the final one that ends the data, so the
        ' next call sees the following state.
        _fetchCount += 1

    End Sub
#End Region


End Class
