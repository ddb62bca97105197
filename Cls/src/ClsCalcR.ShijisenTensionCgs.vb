' Finds, for each column of the load-factor table, the end support tension whose span-by-span
' results reproduce the stored support-line length, using bisection on that tension. Each trial
' starts at the end chosen by _Houkou and walks the spans from there. At each support it adds the
' height-difference term and applies the tension increase rate. It then gets the horizontal
' tension from Calc_SuiheiTension, and from that each span's dip and unstretched length. When the
' rounded sum of lengths matches the target, the column is done, and the largest dip per span over
' all columns is kept together with its sideways component. The finished tables are copied into
' class fields, then SyougaibutsuKentou runs and its result rows decide the final status.
Option Strict Off
Option Explicit On
Imports System.Math
Imports Gslsn08.Sys.MathSn
Partial Public Class ClsCalcR
    Implements IDisposable

    ''' <summary>
    ''' 水平張力から順代入法で支持線張力を算定する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcShijisenTensionCgsValue() As ClsCHR.CalcResult

        ' The bisection bounds and trial value for the starting tension are reset for every
        ' column.
        Dim TsbMin As Double
        Dim TsbMax As Double  '上側耐雪時の支持点張力の最大値
        Dim TsbMidle As Double

        ' Span order for the inner loop: either 1 to N stepping +1, or N to 1 stepping -1.
        Dim xMin As Integer
        Dim xMax As Integer
        Dim xSign As Integer

        Dim Tkk As Double
        Dim Llk As Double
        Dim Dlk As Double

        Dim Tsak As Double
        Dim Tsbk As Double
        Dim Tskk As Double
        Dim Tsbkk As Double
        Dim Toiu As Double
        Dim Sumtoik As Double
        Dim Kx As Integer

        Dim dtTsa2_Cgs As New DataTable("支持点張力[若番側]_CGS")
        Dim dtTsb2_Cgs As New DataTable("支持点張力[老番側]_CGS")
        Dim dtTo2_Cgs As New DataTable("水平張力_CGS")
        Dim dtLx2_Cgs As New DataTable("支持線張力計算で生成_CGS")
        Dim dtDip2_Cgs As New DataTable("弛度_CGS")
        Dim dtD2M_Cgs As New DataTable("支持線張力計算で生成_CGS")
        Dim dtL2m_Cgs As New DataTable("支持線張力計算で生成_CGS")
        Dim i As Integer
        ' The loop runs to Rows.Count inclusive, so with N spans every table gets N+1 columns
        ' (0..N). The support tables Tsa2/Tsb2 get N+1 rows, one per support, while the per-span
        ' tables get only N rows.
        For i = 0 To _dtEnsen.Rows.Count
            dtTsa2_Cgs.Columns.Add(i.ToString, GetType(String))
            dtTsb2_Cgs.Columns.Add(i.ToString, GetType(String))
            dtTo2_Cgs.Columns.Add(i.ToString, GetType(String))
            dtLx2_Cgs.Columns.Add(i.ToString, GetType(String))
            dtDip2_Cgs.Columns.Add(i.ToString, GetType(String))
            If i < _dtEnsen.Rows.Count Then
                dtTo2_Cgs.Rows.Add()
                dtLx2_Cgs.Rows.Add()
                dtDip2_Cgs.Rows.Add()
                dtD2M_Cgs.Rows.Add()
                dtL2m_Cgs.Rows.Add()
            End If
            dtTsa2_Cgs.Rows.Add()
            dtTsb2_Cgs.Rows.Add()
        Next i

        '最大弛度
        dtD2M_Cgs.Columns.Add("D2M", GetType(String))
        ' These two tables have a single column each, holding per span the largest dip over all
        ' columns and its sideways component.
        dtL2m_Cgs.Columns.Add("L2M", GetType(String))

        '振れ角算出(deg)
        Dim Tau2 As Double = ((Pow(_SGWind, 2)) * 0.0625 * CDbl((_ShijiChokkei + _RenketsuChokkei + _HuzokuChokkei) / 1000 + _TsurikinDanmenseki / _TsurikinSpace))

        ' Each column i is solved on its own by bisection over the starting support tension. TsbMin
        ' is the lower bound, TsbMax the upper bound and TsbMidle the trial value.
        For i = 0 To _dtEnsen.Rows.Count
            ' The bounds are 100 and the maximum tension minus 10, and the first trial is their
            ' midpoint. A maximum of 2000 gives bounds 100 and 1990 and a first trial of 100 +
            ' 1890 / 2 = 1045.
            TsbMin = 100
            TsbMax = CType(_MaxShijiTension_CGS - 10, Double)
            TsbMidle = CType(TsbMin + (_MaxShijiTension_CGS - (TsbMin + 10)) / 2, Double) '第一のTest値
            Do
                ' The trial value goes into both Tsa and Tsb of the starting support: support 0
                ' for a forward walk, support N for a backward walk. The length sum is cleared on
                ' every trial.
                Select Case _Houkou
                    Case 0   '0が下側耐雪時（電線は0から~~~~010305とかの番号でソートされているぽい）
                        dtTsa2_Cgs.Rows(0).Item(i) = TsbMidle
                        dtTsb2_Cgs.Rows(0).Item(i) = TsbMidle
                        Sumtoik = 0
                        xMin = 1
                        xMax = _dtEnsen.Rows.Count
                        xSign = 1
                    Case 1
                        dtTsa2_Cgs.Rows(_dtEnsen.Rows.Count).Item(i) = TsbMidle
                        dtTsb2_Cgs.Rows(_dtEnsen.Rows.Count).Item(i) = TsbMidle
                        Sumtoik = 0
                        xMin = _dtEnsen.Rows.Count
                        xMax = 1
                        xSign = -1
                End Select
                For Kx = xMin To xMax Step xSign
                    Select Case _Houkou
                        Case 0
                            Llk = CType(_dtHoseiShijiKouteisa.Rows(Kx - 1).Item("補正支持点高低差"), Double)  '径間毎の高低差
                            Dlk = CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double)  '径間長

                            ' The far support's Tsa is the previous support's Tsb plus height
                            ' difference times unit load, and its Tsb is Tsa times one plus the
                            ' increase rate. For example, Tsb 1000, height difference 5, unit load
                            ' 2 and rate 0.05 give Tsa 1010 and Tsb 1060.5. The next span starts
                            ' from this Tsb, so the increase compounds at every support.
                            dtTsa2_Cgs.Rows(Kx).Item(i) = CType(dtTsb2_Cgs.Rows(Kx - 1).Item(i), Double) + Llk * _ShijiTaniWeight_CGS * CType(_dtHukaKeisuu.Rows(Kx - 1).Item(i), Double)
                            dtTsb2_Cgs.Rows(Kx).Item(i) = (_ShijiTensionZoukaritsu + 1) * CType(dtTsa2_Cgs.Rows(Kx).Item(i), Double)

                            Dim KxLiner As Double = _ShijiTaniWeight_CGS * CType(_dtHukaKeisuu.Rows(Kx - 1).Item(i), Double)  '区間の単位荷重 kg/m
                            Dim KxTsa As Double = CType(dtTsb2_Cgs.Rows(Kx - 1).Item(i), Double)                             '区間の支持点張力 kg
                            Dim KxTsb As Double = CType(dtTsb2_Cgs.Rows(Kx).Item(i), Double)                                 '区間の支持点張力 kg
                            Dim KxTsa2 As Double = CType(dtTsa2_Cgs.Rows(Kx).Item(i), Double)                               '上側耐雪時区間の支持点張力 kg

                            ' Horizontal tension is computed from the span's unit load and length,
                            ' the near support's Tsb and the far support's Tsa (before the
                            ' increase). A NaN aborts the whole calculation with
                            ' OverflowExceptionNaN.
                            Dim Toxk As Double = Calc_SuiheiTension(KxLiner, Dlk, KxTsa, KxTsa2)
                            'エラー処理（Try Catchが面倒だったため）
                            If Double.IsNaN(Toxk) Then
                                Return ClsCHR.CalcResult.OverflowExceptionNaN
                            End If
                            dtTsb2_Cgs.Rows(Kx).Item(i) = KxTsb    '上側耐雪時区間右側の支持点張力 kg
                            dtTo2_Cgs.Rows(Kx - 1).Item(i) = Toxk  '水平張力 kg
                            dtTsa2_Cgs.Rows(Kx).Item(i) = KxTsa2   '上側耐雪時支持点張力
                            ' Dip is the parabolic sag w·S²/(8·To); for example, unit load 2, span
                            ' 40 and horizontal tension 400 give 2 × 1600 / 8 / 400 = 1.0.
                            dtDip2_Cgs.Rows(Kx - 1).Item(i) = _ShijiTaniWeight_CGS * CType(_dtHukaKeisuu.Rows(Kx - 1).Item(i), Double) * Pow(CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double), 2) / 8 / CType(dtTo2_Cgs.Rows(Kx - 1).Item(i), Double)
                            ' The geometric length is span + height difference² / (2·span) + w²·S³
                            ' / (24·To²), divided by 1 + To / _ShijiDanseiKeisuu_CGS /
                            ' _ShijiDanmenseki. With span 40, height difference 4, unit load 2 and
                            ' To 400, the numerator is 40 + 0.2 + 0.0667 ≈ 40.267.
                            dtLx2_Cgs.Rows(Kx - 1).Item(i) = (CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double) + (Pow(Llk, 2) / 2 / CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double)) +
                                (Pow(_ShijiTaniWeight_CGS, 2) * Pow(CType(_dtHukaKeisuu.Rows(Kx - 1).Item(i), Double), 2) * Pow(CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double), 3) / 24 / Pow(CType(dtTo2_Cgs.Rows(Kx - 1).Item(i), Double), 2))
                                ) / (1 + (CType(dtTo2_Cgs.Rows(Kx - 1).Item(i), Double) / _ShijiDanseiKeisuu_CGS / 1 / _ShijiDanmenseki))
                            ' Sumtoik collects every span's length for this trial; the bisection
                            ' compares this total with the target.
                            Sumtoik += CType(dtLx2_Cgs.Rows(Kx - 1).Item(i), Double)
                            ' For column 0 the maximum tables are overwritten on every trial, so
                            ' they end up holding the converged column-0 values, which later
                            ' columns are compared against.
                            If i = 0 Then
                                dtD2M_Cgs.Rows(Kx - 1).Item(0) = CType(dtDip2_Cgs.Rows(Kx - 1).Item(i), Double)
                                ' The sideways component is the dip times the sine of the angle
                                ' whose tangent is Tau2 divided by the span's vertical unit load.
                                dtL2m_Cgs.Rows(Kx - 1).Item(0) = CType(dtDip2_Cgs.Rows(Kx - 1).Item(i), Double) * Sin(Atan(Tau2 / _ShijiTaniWeight_CGS / CType(_dtHukaKeisuu.Rows(Kx - 1).Item(i), Double)))
                            End If
                        Case 1
                            Llk = CType(_dtHoseiShijiKouteisa.Rows(Kx - 1).Item("補正支持点高低差"), Double)
                            ' Walking backward, the span is entered from support Kx, so the height
                            ' difference changes sign. Values are propagated from support Kx into
                            ' support Kx-1.
                            Llk = Llk * -1
                            Dlk = CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double)
                            dtTsa2_Cgs.Rows(Kx - 1).Item(i) = CType(dtTsb2_Cgs.Rows(Kx).Item(i), Double) + Llk * _ShijiTaniWeight_CGS * CDbl(_dtHukaKeisuu.Rows(Kx - 1).Item(i))
                            dtTsb2_Cgs.Rows(Kx - 1).Item(i) = (_ShijiTensionZoukaritsu + 1) * CDbl(dtTsa2_Cgs.Rows(Kx - 1).Item(i))
                            Tskk = _ShijiTaniWeight_CGS * CDbl(_dtHukaKeisuu.Rows(Kx - 1).Item(i))
                            Tsak = CType(dtTsb2_Cgs.Rows(Kx).Item(i), Double)
                            Tsbk = CType(dtTsb2_Cgs.Rows(Kx - 1).Item(i), Double)
                            Tsbkk = CType(dtTsa2_Cgs.Rows(Kx - 1).Item(i), Double)

                            ' These arguments mirror the forward case: the near support is Kx (its
                            ' Tsb), and the far support is Kx-1 before the increase.
                            Toiu = Calc_SuiheiTension(Tskk, Dlk, Tsak, Tsbkk)

                            'エラー処理（Try Catchが面倒だったため）
                            If Double.IsNaN(Toiu) Then
                                Return ClsCHR.CalcResult.OverflowExceptionNaN
                            End If

                            dtTsb2_Cgs.Rows(Kx - 1).Item(i) = Tsbk
                            dtTo2_Cgs.Rows(Kx - 1).Item(i) = Toiu
                            dtTsa2_Cgs.Rows(Kx - 1).Item(i) = Tsbkk

                            dtDip2_Cgs.Rows(Kx - 1).Item(i) = _ShijiTaniWeight_CGS * CType(_dtHukaKeisuu.Rows(Kx - 1).Item(i), Double) * Pow(CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double), 2) / 8 / CType(dtTo2_Cgs.Rows(Kx - 1).Item(i), Double)
                            dtLx2_Cgs.Rows(Kx - 1).Item(i) = (CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double) + (Pow(Llk, 2) / 2 / CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double)) +
                            (Pow(_ShijiTaniWeight_CGS, 2) * Pow(CType(_dtHukaKeisuu.Rows(Kx - 1).Item(i), Double), 2) * Pow(CType(_dtEnsen.Rows(Kx - 1).Item("S(m)"), Double), 3) / 24 / Pow(CType(dtTo2_Cgs.Rows(Kx - 1).Item(i), Double), 2))
                            ) / (1 + (CType(dtTo2_Cgs.Rows(Kx - 1).Item(i), Double) / _ShijiDanseiKeisuu_CGS / 1 / _ShijiDanmenseki))
                            Sumtoik += CType(dtLx2_Cgs.Rows(Kx - 1).Item(i), Double)
                            If i = 0 Then
                                dtD2M_Cgs.Rows(Kx - 1).Item(0) = CType(dtDip2_Cgs.Rows(Kx - 1).Item(i), Double)
                                dtL2m_Cgs.Rows(Kx - 1).Item(0) = CType(dtDip2_Cgs.Rows(Kx - 1).Item(i), Double) * Sin(Atan(Tau2 / _ShijiTaniWeight_CGS / CType(_dtHukaKeisuu.Rows(Kx - 1).Item(i), Double)))
                            End If
                    End Select
                Next Kx
                Tkk = Sumtoik
                ' The bisection converges when the total length, rounded to two decimals, equals
                ' the maximum-load actual length in row 1 of _dtIniTension rounded the same way.
                If MyRound(Tkk, 2) = MyRound(CType(_dtIniTension.Rows(1).Item("最大荷重状態支持線実長【L1TO】"), Double), 2) Then
                    ' For later columns, a span's stored maximum dip is replaced only when this
                    ' column's converged dip is larger. Its sideways component is then recomputed
                    ' with this column's load factor.
                    If i <> 0 Then
                        Dim a1 As Integer
                        For a1 = 0 To (_dtEnsen.Rows.Count - 1)
                            If CType(dtDip2_Cgs.Rows(a1).Item(i), Double) > CType(dtD2M_Cgs.Rows(a1).Item(0), Double) Then
                                dtD2M_Cgs.Rows(a1).Item(0) = dtDip2_Cgs.Rows(a1).Item(i)
                                dtL2m_Cgs.Rows(a1).Item(0) = CType(dtD2M_Cgs.Rows(a1).Item(0), Double) * Sin(Atan(Tau2 / _ShijiTaniWeight_CGS / CType(_dtHukaKeisuu.Rows(a1).Item(i), Double)))
                            End If
                        Next a1
                    End If
                    ' The column is finished, so the loop moves on to the next column with fresh
                    ' bounds.
                    Exit Do
                ElseIf MyRound(Tkk, 2) < MyRound(CType(_dtIniTension.Rows(1).Item("最大荷重状態支持線実長【L1TO】"), Decimal), 2) Then
                    ' A total shorter than the target is treated as the trial tension being too
                    ' high. The trial becomes the upper bound and the next trial moves halfway
                    ' down toward the lower bound.
                    TsbMax = TsbMidle
                    TsbMidle -= CType((TsbMidle - TsbMin) / 2, Double)
                    ' Once halving can no longer move the trial off a bound, the search gives up
                    ' and returns MaxShijiTensionSmall. The same status is returned at either
                    ' bound.
                    If TsbMidle = TsbMin Then
                        Return ClsCHR.CalcResult.MaxShijiTensionSmall
                    End If
                ElseIf MyRound(Tkk, 2) > MyRound(CType(_dtIniTension.Rows(1).Item("最大荷重状態支持線実長【L1TO】"), Decimal), 2) Then
                    ' A total longer than the target is treated as the tension being too low. The
                    ' trial becomes the lower bound and the next trial moves halfway up toward
                    ' TsbMax.
                    TsbMin = TsbMidle
                    TsbMidle = TsbMidle + CType((TsbMax - TsbMidle) / 2, Double)
                    If TsbMax = TsbMidle Then
                        Return ClsCHR.CalcResult.MaxShijiTensionSmall
                    End If
                Else
                    ' This branch is reached when none of the three comparisons holds; the column
                    ' then keeps its last trial's values.
                    Exit Do
                End If
            Loop
        Next i

        ' The class fields are replaced only after every column has converged. Any earlier return
        ' leaves their previous contents in place.
        _dtTsa2_Cgs = dtTsa2_Cgs.Copy
        _dtTsb2_Cgs = dtTsb2_Cgs.Copy
        _dtTo2_Cgs = dtTo2_Cgs.Copy
        _dtLx2_Cgs = dtLx2_Cgs.Copy
        _dtDip2_Cgs = dtDip2_Cgs.Copy
        _dtD2m_Cgs = dtD2M_Cgs.Copy
        _dtL2m_Cgs = dtL2m_Cgs.Copy

        ' The obstacle check runs after the fields are set. Any row whose result reads "Not OK"
        ' turns the outcome into CollisionWithObstacle_Cgs.
        SyougaibutsuKentou(False)
        For Kx = 0 To _dtSyougaibutsuKentou_Cgs.Rows.Count - 1
            If _dtSyougaibutsuKentou_Cgs.Rows(Kx).Item("結　果").ToString = "Not OK" Then
                Return ClsCHR.CalcResult.CollisionWithObstacle_Cgs
            End If
        Next
        ' Complete is returned only when every column converged and no obstacle row failed.
        Return ClsCHR.CalcResult.Complete
    End Function
End Class
