Option Strict Off
Option Explicit On
Imports Gslsn08.Sys.MathSn
Partial Public Class ClsCalcR
    Implements IDisposable

#Region " 計算テーブル（部分１）"

#End Region

#Region " 計算テーブル（部分２）"

#End Region

#Region " 計算テーブル（部分３）"

#End Region

#Region " 計算途中データ（部分１・２）"

#End Region

#Region " 計算部（部分２：計算部）"

    ''' <summary>
    ''' 各種状態(CGS)
    ''' </summary>
    Private Function CalcVariousSituationCgs() As ClsCHR.CalcResult

        ' Work values for the current point i and case j; they are overwritten on every pass of
        ' the inner loop.
        Dim dblTheta1 As Double
        Dim dblTheta2 As Double
        Dim dblDip1 As Double
        Dim dblDip2 As Double
        Dim dblTsa1 As Double
        Dim dblTsb1 As Double
        Dim dblTo1 As Double
        Dim dblTo2 As Double

        '***** CGS *****
        Dim dtSia2 As New DataTable("若番側カテナリー角_CGS")
        Dim dtSib2 As New DataTable("老番側カテナリー角_CGS")
        Dim dtV2 As New DataTable("垂直荷重_CGS")
        Dim dtSu2 As New DataTable("水平横荷重_CGS")
        Dim dtP2 As New DataTable("吊荷重_CGS")
        Dim dtFi2 As New DataTable("抱角_CGS")
        ' Each maximum table gets one column, and only rows 0 through Count−2 are used, one per
        ' point.
        Dim dtVm As New DataTable("垂直荷重最大値_CGS")
        Dim dtPm As New DataTable("吊荷重最大値_CGS")
        Dim dtFim As New DataTable("抱角最大値_CGS")

        '列の作成
        For k As Integer = 0 To _dtEnsen.Rows.Count
            ' Each result table gets Count+1 columns named "0" to "Count", one per case j, and
            ' Count−1 rows, one per point. For example, 5 span rows give 6 columns and 4 rows.
            dtSia2.Columns.Add(k.ToString, GetType(String))
            dtSib2.Columns.Add(k.ToString, GetType(String))
            dtV2.Columns.Add(k.ToString, GetType(String))
            dtSu2.Columns.Add(k.ToString, GetType(String))
            dtP2.Columns.Add(k.ToString, GetType(String))
            dtFi2.Columns.Add(k.ToString, GetType(String))

            ' Rows of the maximum tables are added in this loop, so they exist before their single
            ' column is added below.
            dtVm.Rows.Add()
            dtPm.Rows.Add()
            dtFim.Rows.Add()

            '行の作成
            If k <= _dtEnsen.Rows.Count - 2 Then
                ' Rows are added only while k ≤ Count−2, so the result tables end up with one row
                ' fewer than _dtEnsen.
                dtSia2.Rows.Add()
                dtSib2.Rows.Add()
                dtV2.Rows.Add()
                dtSu2.Rows.Add()
                dtP2.Rows.Add()
                dtFi2.Rows.Add()
            End If
        Next

        ' Rows that already exist receive this new column empty, which is why the loop below
        ' writes 0 into it. Starting from 0 also means a maximum stays 0 when every value for that
        ' point is 0 or negative.
        dtVm.Columns.Add("Vm", GetType(String))
        dtPm.Columns.Add("Pm", GetType(String))
        dtFim.Columns.Add("Fim", GetType(String))

        '一度行を作成しないと、セルに値がセットできない為、一旦、０を設定しておく。
        For k As Integer = 0 To _dtEnsen.Rows.Count - 2
            dtVm.Rows(k).Item(0) = 0
            dtPm.Rows(k).Item(0) = 0
            dtFim.Rows(k).Item(0) = 0
        Next

        Dim dblSia2 As Double
        Dim dblSib2 As Double

        ' The outer loop runs over the cases (columns) and the inner loop over the points. Rows i
        ' and i+1 of the dip and horizontal tension tables are read, so those tables need at least
        ' Count rows and Count+1 columns.
        For j As Integer = 0 To _dtEnsen.Rows.Count
            For i As Integer = 0 To _dtEnsen.Rows.Count - 2

                ' The dip of span i feeds the angle on one side of the point, and the dip of span
                ' i+1 feeds the angle on the other side.
                dblDip1 = Convert.ToDouble(_dtDip2_Cgs.Rows(i)(j))
                dblDip2 = Convert.ToDouble(_dtDip2_Cgs.Rows(i + 1)(j))

                ' Both tension values are read from row i+1 of their tables, not row i.
                dblTsa1 = Convert.ToDouble(_dtTsa2_Cgs.Rows(i + 1)(j))
                dblTsb1 = Convert.ToDouble(_dtTsb2_Cgs.Rows(i + 1)(j))

                dblTo1 = Convert.ToDouble(_dtTo2_Cgs.Rows(i)(j))
                dblTo2 = Convert.ToDouble(_dtTo2_Cgs.Rows(i + 1)(j))

                ' 支持線傾転角度
                dblTheta1 = Math.Atan(4 * dblDip1 / Convert.ToDouble(_dtEnsen.Rows(i)("S(m)")) + Convert.ToDouble(_dtHoseiShijiKouteisa.Rows(i)("補正支持点高低差")) / Convert.ToDouble(_dtEnsen.Rows(i)("S(m)")))
                ' The angle just computed is atan(4·dip/S + h/S) for span i, where h is the
                ' corrected support height difference. For example, dip 1, S 40 and h 0 give
                ' atan(0.1), about 5.71°. It is stored in degrees, while the radian value is kept
                ' for the trigonometry below.
                dblSia2 = dblTheta1 * 180 / Math.PI

                ' For span i+1 the height difference is subtracted, not added, because that span
                ' is seen from its other end. For example, dip 1, S 40 and h 2 give atan(0.1 −
                ' 0.05), about 2.86°.
                dblTheta2 = Math.Atan(4 * dblDip2 / Convert.ToDouble(_dtEnsen.Rows(i + 1)("S(m)")) - Convert.ToDouble(_dtHoseiShijiKouteisa.Rows(i + 1)("補正支持点高低差")) / Convert.ToDouble(_dtEnsen.Rows(i + 1)("S(m)")))
                dblSib2 = dblTheta2 * 180 / Math.PI

                Dim V2 As Double '垂直荷重
                Dim Su2 As Double '水平横荷重

                Dim P2 As Double '吊荷重
                Dim Fi2 As Double '抱角
                Dim dblKakudo As Double '角度偏差

                ' The vertical load is the sum of the vertical parts of both tensions plus the
                ' support weight in the same unit system.
                V2 = dblTsa1 * Math.Sin(dblTheta1) + dblTsb1 * Math.Sin(dblTheta2) + _ShijikiWeight_CGS

                '２５．角度偏差
                dblKakudo = Convert.ToDouble(_dtEnsen.Rows(i)("θ(°)")) + Convert.ToDouble(_dtEnsen.Rows(i)("θ(’)")) / 60
                ' The angle comes from row i's degrees plus minutes/60 and is then converted to
                ' radians. For example, 10° 30′ gives 10.5°, about 0.1833 rad.
                dblKakudo = dblKakudo * Math.PI / 180

                ' Each horizontal tension adds its component along the bisector of the deflection
                ' angle. For example, To1 = To2 = 1000 and 10.5° give 2000·sin(5.25°), about 183.
                Su2 = dblTo1 * Math.Sin(dblKakudo / 2) + dblTo2 * Math.Sin(dblKakudo / 2)

                ' The resultant of the vertical and horizontal loads. For example, V2 = 300 and
                ' Su2 = 400 give 500.
                P2 = Math.Sqrt(V2 ^ 2 + Su2 ^ 2)

                ' The cosine of the wrap angle is cos(θ1+θ2) − sin²(δ/2)·(cos(θ1+θ2)+1). For
                ' example, θ1+θ2 = 0 and δ = 60° give 1 − 0.25·2 = 0.5.
                Fi2 = Math.Cos(dblTheta1 + dblTheta2) - Math.Sin(dblKakudo / 2) ^ 2 * (Math.Cos(dblTheta1 + dblTheta2) + 1)
                ' A value outside −1 to 1 has no arccosine. The routine then returns at once, no
                ' fields are assigned, and values left by any earlier run remain in the fields.
                If 1 < Fi2 ^ 2 Then
                    Return ClsCHR.CalcResult.DakikakuImaginaryNumber
                End If
                ' Acos(c) gives the wrap angle for any c from −1 to 1. c = 0 gives 90°, and a
                ' negative c gives an obtuse angle, so results lie between 0° and 180°.
                ' For c = 0.5: acos(0.5) = 60°.
                Fi2 = Math.Acos(Fi2)
                ' Converted to degrees so the value can be compared with, and displayed next to,
                ' the other angle tables.
                Fi2 = Fi2 * 180 / Math.PI

                dtSia2.Rows(i)(j) = dblSia2
                dtSib2.Rows(i)(j) = dblSib2
                dtV2.Rows(i)(j) = V2
                dtSu2.Rows(i)(j) = Su2
                dtP2.Rows(i)(j) = P2
                dtFi2.Rows(i)(j) = Fi2

                '最大値の抽出
                If V2 > Convert.ToDouble(dtVm.Rows(i)(0)) Then
                    dtVm.Rows(i)(0) = V2
                End If
                If P2 > Convert.ToDouble(dtPm.Rows(i)(0)) Then
                    dtPm.Rows(i)(0) = P2
                End If
                If Fi2 > Convert.ToDouble(dtFim.Rows(i)(0)) Then
                    dtFim.Rows(i)(0) = Fi2
                End If
            Next
        Next

        '履歴値の設定
        _dtSia2_Cgs = dtSia2.Copy
        ' Fields are replaced only after every cell has been computed, so an early return never
        ' leaves a partly filled set.
        _dtSib2_Cgs = dtSib2.Copy
        _dtV2_Cgs = dtV2.Copy
        _dtSu2_Cgs = dtSu2.Copy
        _dtP2_Cgs = dtP2.Copy
        _dtFi2_Cgs = dtFi2.Copy
        _dtVm_Cgs = dtVm.Copy
        _dtPm_Cgs = dtPm.Copy
        _dtFim_Cgs = dtFim.Copy

        ' Complete is returned only when every point and case produced a wrap cosine within −1 to
        ' 1.
        Return ClsCHR.CalcResult.Complete
    End Function

    ''' <summary>
    ''' 各種状態(SI)
    ''' </summary>
    Private Function CalcVariousSituationSi() As ClsCHR.CalcResult

        ' Follows the same steps as the CGS routine. Only the input tables, the output fields and
        ' the support weight differ, so a change to one routine must be repeated in the other.
        Dim dblTheta1 As Double
        Dim dblTheta2 As Double
        Dim dblDip1 As Double
        Dim dblDip2 As Double
        Dim dblTsa1 As Double
        Dim dblTsb1 As Double
        Dim dblTo1 As Double
        Dim dblTo2 As Double

        '***** SI *****
        Dim dtSia2 As New DataTable("若番側カテナリー角_SI")
        Dim dtSib2 As New DataTable("老番側カテナリー角_SI")
        Dim dtV2 As New DataTable("垂直荷重_SI")
        Dim dtSu2 As New DataTable("水平横荷重_SI")
        Dim dtP2 As New DataTable("吊荷重_SI")
        Dim dtFi2 As New DataTable("抱角_SI")
        Dim dtVm As New DataTable("垂直荷重最大値_SI")
        Dim dtPm As New DataTable("吊荷重最大値_SI")
        Dim dtFim As New DataTable("抱角最大値_SI")

        '列の作成
        For k As Integer = 0 To _dtEnsen.Rows.Count
            dtSia2.Columns.Add(k.ToString, GetType(String))
            dtSib2.Columns.Add(k.ToString, GetType(String))
            dtV2.Columns.Add(k.ToString, GetType(String))
            dtSu2.Columns.Add(k.ToString, GetType(String))
            dtP2.Columns.Add(k.ToString, GetType(String))
            dtFi2.Columns.Add(k.ToString, GetType(String))

            dtVm.Rows.Add()
            dtPm.Rows.Add()
            dtFim.Rows.Add()

            '行の作成
            If k <= _dtEnsen.Rows.Count - 2 Then
                ' As in CGS, the result tables have Count−1 rows and Count+1 columns.
                dtSia2.Rows.Add()
                dtSib2.Rows.Add()
                dtV2.Rows.Add()
                dtSu2.Rows.Add()
                dtP2.Rows.Add()
                dtFi2.Rows.Add()
            End If
        Next

        dtVm.Columns.Add("Vm", GetType(String))
        dtPm.Columns.Add("Pm", GetType(String))
        dtFim.Columns.Add("Fim", GetType(String))

        '一度行を作成しないと、セルに値がセットできない為、一旦、０を設定しておく。
        For k As Integer = 0 To _dtEnsen.Rows.Count - 2
            dtVm.Rows(k).Item(0) = 0
            dtPm.Rows(k).Item(0) = 0
            dtFim.Rows(k).Item(0) = 0
        Next

        Dim dblSia2 As Double
        Dim dblSib2 As Double

        For j As Integer = 0 To _dtEnsen.Rows.Count
            For i As Integer = 0 To _dtEnsen.Rows.Count - 2

                dblDip1 = Convert.ToDouble(_dtDip2_Si.Rows(i)(j))
                dblDip2 = Convert.ToDouble(_dtDip2_Si.Rows(i + 1)(j))

                ' Both tension values are again read from row i+1.
                dblTsa1 = Convert.ToDouble(_dtTsa2_Si.Rows(i + 1)(j))
                dblTsb1 = Convert.ToDouble(_dtTsb2_Si.Rows(i + 1)(j))

                dblTo1 = Convert.ToDouble(_dtTo2_Si.Rows(i)(j))
                dblTo2 = Convert.ToDouble(_dtTo2_Si.Rows(i + 1)(j))

                ' 支持線傾転角度
                dblTheta1 = Math.Atan(4 * dblDip1 / Convert.ToDouble(_dtEnsen.Rows(i)("S(m)")) + Convert.ToDouble(_dtHoseiShijiKouteisa.Rows(i)("補正支持点高低差")) / Convert.ToDouble(_dtEnsen.Rows(i)("S(m)")))
                dblSia2 = dblTheta1 * 180 / Math.PI

                dblTheta2 = Math.Atan(4 * dblDip2 / Convert.ToDouble(_dtEnsen.Rows(i + 1)("S(m)")) - Convert.ToDouble(_dtHoseiShijiKouteisa.Rows(i + 1)("補正支持点高低差")) / Convert.ToDouble(_dtEnsen.Rows(i + 1)("S(m)")))
                dblSib2 = dblTheta2 * 180 / Math.PI

                Dim V2 As Double '垂直荷重
                Dim Su2 As Double '水平横荷重

                Dim P2 As Double '吊荷重
                Dim Fi2 As Double '抱角
                Dim dblKakudo As Double '角度偏差

                ' The SI support weight is used here, so the vertical load stays in SI units.
                V2 = dblTsa1 * Math.Sin(dblTheta1) + dblTsb1 * Math.Sin(dblTheta2) + _ShijikiWeight_SI

                '２５．角度偏差
                dblKakudo = Convert.ToDouble(_dtEnsen.Rows(i)("θ(°)")) + Convert.ToDouble(_dtEnsen.Rows(i)("θ(’)")) / 60
                dblKakudo = dblKakudo * Math.PI / 180

                Su2 = dblTo1 * Math.Sin(dblKakudo / 2) + dblTo2 * Math.Sin(dblKakudo / 2)

                P2 = Math.Sqrt(V2 ^ 2 + Su2 ^ 2)

                Fi2 = Math.Cos(dblTheta1 + dblTheta2) - Math.Sin(dblKakudo / 2) ^ 2 * (Math.Cos(dblTheta1 + dblTheta2) + 1)
                ' An out-of-range wrap cosine ends the SI calculation early and leaves the SI
                ' fields unchanged.
                If 1 < Fi2 ^ 2 Then
                    Return ClsCHR.CalcResult.DakikakuImaginaryNumber
                End If
                Fi2 = Math.Acos(Fi2)
                Fi2 = Fi2 * 180 / Math.PI

                dtSia2.Rows(i)(j) = dblSia2
                dtSib2.Rows(i)(j) = dblSib2
                dtV2.Rows(i)(j) = V2
                dtSu2.Rows(i)(j) = Su2
                dtP2.Rows(i)(j) = P2
                dtFi2.Rows(i)(j) = Fi2

                '最大値の抽出
                If V2 > Convert.ToDouble(dtVm.Rows(i)(0)) Then
                    dtVm.Rows(i)(0) = V2
                End If
                If P2 > Convert.ToDouble(dtPm.Rows(i)(0)) Then
                    dtPm.Rows(i)(0) = P2
                End If
                If Fi2 > Convert.ToDouble(dtFim.Rows(i)(0)) Then
                    dtFim.Rows(i)(0) = Fi2
                End If
            Next
        Next

        '履歴値の設定
        _dtSia2_Si = dtSia2.Copy
        ' The SI fields are assigned only after the whole grid has been computed.
        _dtSib2_Si = dtSib2.Copy
        _dtV2_Si = dtV2.Copy
        _dtSu2_Si = dtSu2.Copy
        _dtP2_Si = dtP2.Copy
        _dtFi2_Si = dtFi2.Copy
        _dtVm_Si = dtVm.Copy
        _dtPm_Si = dtPm.Copy
        _dtFim_Si = dtFim.Copy

        Return ClsCHR.CalcResult.Complete
    End Function
#End Region

#Region " 初期値書式処理（部分２）"

    ''' <summary>
    ''' 指定数値の整形
    ''' </summary>
    Private Sub ValueFormat()
        '********** 初期表示数値の整形 **********
        For i As Integer = 0 To Me._dtEnsen.Rows.Count
            ' Here i is the column and j the row, both from 0 to Count. The i = 0 branch covers
            ' single-column tables, and each Select on j limits a table to its own row count:
            ' Count rows, Count+1 rows or Count−1 rows.
            For j As Integer = 0 To Me._dtEnsen.Rows.Count
                Select Case i
                    Case 0
                        Select Case j
                            ' D2m and L2m are rounded to one decimal for both unit systems.
                            Case 0 To _dtEnsen.Rows.Count - 1
                                '表示用桁数及び書式設定
                                _dtD2m_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtD2m_Cgs.Rows(j)(i)), 1, False, "").ToString("0.0")
                                _dtD2m_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtD2m_Si.Rows(j)(i)), 1, False, "").ToString("0.0")
                                _dtL2m_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtL2m_Cgs.Rows(j)(i)), 1, False, "").ToString("0.0")
                                _dtL2m_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtL2m_Si.Rows(j)(i)), 1, False, "").ToString("0.0")
                        End Select

                        Select Case j
                            Case 0 To _dtEnsen.Rows.Count - 2
                                ' In column 0, CGS loads are rounded to whole numbers and SI loads
                                ' to two decimals; maximum wrap angles get one decimal and pass
                                ' through StringSignPlus.
                                _dtVm_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtVm_Cgs.Rows(j)(i)), 0, False, "").ToString("0")
                                _dtVm_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtVm_Si.Rows(j)(i)), 2, False, "").ToString("0.00")
                                _dtPm_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtPm_Cgs.Rows(j)(i)), 0, False, "").ToString("0")
                                _dtPm_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtPm_Si.Rows(j)(i)), 2, False, "").ToString("0.00")
                                _dtFim_Cgs.Rows(j)(i) = StringSignPlus(MyRound(Convert.ToDouble(_dtFim_Cgs.Rows(j)(i)), 1, False, "").ToString("0.0"))
                                _dtFim_Si.Rows(j)(i) = StringSignPlus(MyRound(Convert.ToDouble(_dtFim_Si.Rows(j)(i)), 1, False, "").ToString("0.0"))
                        End Select
                End Select

                Select Case j
                    Case 0 To _dtEnsen.Rows.Count
                        ' These tables have Count+1 rows, one more than the span count. The same
                        ' CGS whole-number and SI two-decimal rule applies.
                        _dtTsa2_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtTsa2_Cgs.Rows(j)(i)), 0, False, "").ToString("0")
                        _dtTsa2_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtTsa2_Si.Rows(j)(i)), 2, False, "").ToString("0.00")
                        ' Tsb values are wrapped in parentheses. After this, the cell is no longer
                        ' numeric text, so the calculation routines cannot read it again.
                        _dtTsb2_Cgs.Rows(j)(i) = "(" & MyRound(Convert.ToDouble(_dtTsb2_Cgs.Rows(j)(i)), 0, False, "").ToString("0") & ")"
                        _dtTsb2_Si.Rows(j)(i) = "(" & MyRound(Convert.ToDouble(_dtTsb2_Si.Rows(j)(i)), 2, False, "").ToString("0.00") & ")"

                        _dtR2_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtR2_Cgs.Rows(j)(i)), 0, False, "").ToString("0")
                        _dtR2_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtR2_Si.Rows(j)(i)), 2, False, "").ToString("0.00")
                End Select

                Select Case j
                    Case 0 To _dtEnsen.Rows.Count - 1
                        ' This block covers tables with one row per span, rows 0 to Count−1.
                        _dtHukaKeisuu.Rows(j)(i) = MyRound(Convert.ToDouble(_dtHukaKeisuu.Rows(j)(i)), 2, False, "").ToString("0.00")
                        _dtTo2_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtTo2_Cgs.Rows(j)(i)), 0, False, "").ToString("0")
                        _dtTo2_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtTo2_Si.Rows(j)(i)), 2, False, "").ToString("0.00")
                        _dtDip2_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtDip2_Cgs.Rows(j)(i)), 1, False, "").ToString("0.0")
                        _dtDip2_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtDip2_Si.Rows(j)(i)), 1, False, "").ToString("0.0")
                End Select

                Select Case j
                    Case 0 To _dtEnsen.Rows.Count - 2
                        ' Catenary angles get one decimal and pass through StringSignPlus, and the
                        ' angle for the other side is also wrapped in parentheses.
                        _dtSia2_Cgs.Rows(j)(i) = StringSignPlus(MyRound(Convert.ToDouble(_dtSia2_Cgs.Rows(j)(i)), 1, False, "").ToString("0.0"))
                        _dtSia2_Si.Rows(j)(i) = StringSignPlus(MyRound(Convert.ToDouble(_dtSia2_Si.Rows(j)(i)), 1, False, "").ToString("0.0"))
                        _dtSib2_Cgs.Rows(j)(i) = "(" & StringSignPlus(MyRound(Convert.ToDouble(_dtSib2_Cgs.Rows(j)(i)), 1, False, "").ToString("0.0")) & ")"
                        _dtSib2_Si.Rows(j)(i) = "(" & StringSignPlus(MyRound(Convert.ToDouble(_dtSib2_Si.Rows(j)(i)), 1, False, "").ToString("0.0")) & ")"
                        '４０．垂直荷重
                        _dtV2_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtV2_Cgs.Rows(j)(i)), 0, False, "").ToString("0")
                        _dtV2_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtV2_Si.Rows(j)(i)), 2, False, "").ToString("0.00")
                        '４２．水平横荷重
                        _dtSu2_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtSu2_Cgs.Rows(j)(i)), 0, False, "").ToString("0")
                        _dtSu2_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtSu2_Si.Rows(j)(i)), 2, False, "").ToString("0.00")

                        '４３．吊荷重
                        _dtP2_Cgs.Rows(j)(i) = MyRound(Convert.ToDouble(_dtP2_Cgs.Rows(j)(i)), 0, False, "").ToString("0")
                        _dtP2_Si.Rows(j)(i) = MyRound(Convert.ToDouble(_dtP2_Si.Rows(j)(i)), 2, False, "").ToString("0.00")
                        '抱角
                        _dtFi2_Cgs.Rows(j)(i) = StringSignPlus(MyRound(Convert.ToDouble(_dtFi2_Cgs.Rows(j)(i)), 1, False, "").ToString("0.0"))
                        _dtFi2_Si.Rows(j)(i) = StringSignPlus(MyRound(Convert.ToDouble(_dtFi2_Si.Rows(j)(i)), 1, False, "").ToString("0.0"))

                End Select

            Next
        Next

    End Sub

    ''' <summary>
    ''' 初期状態表示における結果値の整形
    ''' </summary>
    Private Sub IniValueFormat()
        ' The formatting works on a copy, so _dtIniTension keeps its numeric values for later
        ' calculations.
        _dtIniTension_View = _dtIniTension.Copy
        ' Only rows 0 and 1 are formatted, so the table must have at least two rows.
        For i As Integer = 0 To 2 - 1
            ' Lengths are rounded to whole numbers in both rows.
            _dtIniTension_View.Rows(i).Item("初期状態支持線実長【LST2】") = MyRound(Convert.ToDouble(_dtIniTension_View.Rows(i).Item("初期状態支持線実長【LST2】")), 0, False, "").ToString("0")

            _dtIniTension_View.Rows(i).Item("最大荷重状態支持線実長【L1TO】") = MyRound(Convert.ToDouble(_dtIniTension_View.Rows(i).Item("最大荷重状態支持線実長【L1TO】")), 0, False, "").ToString("0")

            If i = 0 Then
                ' Row 0's tensions are shown with two decimals.
                _dtIniTension_View.Rows(i).Item("初期状態スタート点支持点張力【T1ST】") = MyRound(Convert.ToDouble(_dtIniTension_View.Rows(i).Item("初期状態スタート点支持点張力【T1ST】")), 2, False, "").ToString("0.00")
                _dtIniTension_View.Rows(i).Item("最大荷重状態最大支持点張力【T2MAX】") = MyRound(Convert.ToDouble(_dtIniTension_View.Rows(i).Item("最大荷重状態最大支持点張力【T2MAX】")), 2, False, "").ToString("0.00")
            Else
                ' Row 1's tensions are rounded to whole numbers.
                _dtIniTension_View.Rows(i).Item("初期状態スタート点支持点張力【T1ST】") = MyRound(Convert.ToDouble(_dtIniTension_View.Rows(i).Item("初期状態スタート点支持点張力【T1ST】")), 0, False, "").ToString("0")
                _dtIniTension_View.Rows(i).Item("最大荷重状態最大支持点張力【T2MAX】") = MyRound(Convert.ToDouble(_dtIniTension_View.Rows(i).Item("最大荷重状態最大支持点張力【T2MAX】")), 0, False, "").ToString("0")
            End If
        Next
    End Sub
#End Region

#Region " IDisposable Support "

    ''' <summary>
    ''' Releases nothing and only sets the flag, so calling it again has no further effect.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
        End If
        disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Stops the runtime from calling a finalizer for this instance after it has been disposed.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
