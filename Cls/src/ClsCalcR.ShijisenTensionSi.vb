' Finds, for each load-coefficient column, the starting support tension whose total computed line
' length matches the maximum-load reference length. It does this by bisection between a fixed
' floor and the maximum support tension less a margin. For each trial tension, the spans are
' walked from one end as set by _Houkou. Support tensions are carried from span to span,
' Calc_SuiheiTension gives each span's horizontal tension, and sag and length follow from it. The
' converged tables are copied into the _Si fields, and SyougaibutsuKentou(True) then reads
' _dtD2m_Si to judge clearance at each obstacle. A second SyougaibutsuKentou overload runs the
' same check from a supplied sag table, placing the sag at the obstacle position.
Option Explicit On
Imports System.Math
Imports Gslsn08.Sys

Partial Public Class ClsCalcR
    Implements IDisposable

#Region "   [面積]----------------------------------------------------------------- "
#End Region

#Region "   [障害物検討(S単位)] -------------------------------------------------- "

    ''' <summary>[SI]支持線張力[若番側]を算出する</summary>
    ''' <returns>計算結果</returns>
    Private Function CalcShijisenTensionSiValue() As ClsCHR.CalcResult
        ' Columns 0 to N (N = span count) hold one result per load column of _dtHukaKeisuu,
        ' indexed by i below.
        Dim dtTsa2 As New DataTable("支持点張力[若番側]_SI")
        Dim dtTsb2 As New DataTable("支持点張力[老番側]_SI")
        Dim dtTo2 As New DataTable("水平張力_SI")
        Dim dtLx2 As New DataTable("支持線張力計算で生成_SI")     ' Lx

        ' dtD2m and dtL2m keep a single value per span (columns D2M and L2M) shared by all load
        ' columns, not one value per column.
        Dim dtDipXS2 As New Data.DataTable("弛度_SI")
        Dim dtD2m As New DataTable("支持線張力計算で生成_SI")     ' D2m
        Dim dtL2m As New DataTable("支持線張力計算で生成_SI")     ' L2m

#Region "   [事前情報１]--------------------------------------------------------- "
        '---------------------
        ' 準備処理
        '---------------------
        For iCopy As Integer = 0 To Me._dtEnsen.Rows.Count
            dtTsa2.Columns.Add(iCopy.ToString(), GetType(System.String))    ' tsa[N方向]
            dtTsb2.Columns.Add(iCopy.ToString(), GetType(System.String))    ' tsb[N方向]
            dtTo2.Columns.Add(iCopy.ToString(), GetType(System.String))     ' To
            dtLx2.Columns.Add(iCopy.ToString(), GetType(System.String))     ' Lx

            dtDipXS2.Columns.Add(iCopy.ToString(), GetType(System.String))

            ' Dipデータの計算段数を１つ減らす
            If iCopy < Me._dtEnsen.Rows.Count Then
                ' Per-span tables get N rows, while the two support-tension tables get N+1 rows,
                ' one per support point.
                dtTo2.Rows.Add()
                dtLx2.Rows.Add()

                dtDipXS2.Rows.Add()

                dtD2m.Rows.Add()    ' 支持線張力計算で生成[D2m]
                dtL2m.Rows.Add()    ' 支持線張力計算で生成[L2m]
            End If
            dtTsa2.Rows.Add()
            dtTsb2.Rows.Add()
        Next

        ' The rows already exist, so appending the column afterward still gives each span row one
        ' cell.
        dtD2m.Columns.Add("D2M", GetType(System.String))
        dtL2m.Columns.Add("L2M", GetType(System.String))
#End Region

#Region "   [風荷重グロス力による張力増加率をTo計算時に加味する]------------------ "
        ' 事前情報
        Dim dblFwmGross As Double = Math.Pow(Me._SGWind, 2) * 0.0625 * ((Me._ShijiChokkei + Me._RenketsuChokkei + Me._HuzokuChokkei) / 1000 + (Me._TsurikinDanmenseki / Me._TsurikinSpace))
        ' Horizontal wind load per metre: the square of _SGWind times 0.0625, times the projected
        ' width. The width is the three diameters converted from mm to m plus the hanger area
        ' spread over the hanger spacing. The result is converted from the kg-based unit to
        ' newtons.
        dblFwmGross = Gslsn08.Sys.ConvertSn.TaniTrans(CDec(dblFwmGross), Gslsn08.Sys.ConvertSn.TaniTrans_Type.KG_S_TO_N_S)
#End Region

        ' Tp1 and Tp2 bracket the bisection and are reset for every column, so each load column
        ' searches the full range again.
        Dim Tp1, Tp2 As Double
        For i As Integer = 0 To Me._dtEnsen.Rows.Count
            ' The lower bound is 100 in the kg-based unit converted to N. The upper bound is the
            ' maximum support tension less 10 converted the same way.
            Tp1 = Gslsn08.Sys.ConvertSn.TaniTrans(100, Gslsn08.Sys.ConvertSn.TaniTrans_Type.KG_S_TO_N_S)
            Tp2 = Me._MaxShijiTension_SI - Gslsn08.Sys.ConvertSn.TaniTrans(10, Gslsn08.Sys.ConvertSn.TaniTrans_Type.KG_S_TO_N_S)
            ' The first trial is the bracket midpoint, because Tp1 + (Max − (Tp1 + 10)) / 2 equals
            ' (Tp1 + Tp2) / 2. For example, Tp1 = 1000 N and Tp2 = 9000 N give 5000 N.
            Dim BunkatsuTension As Double = Tp1 + (Me._MaxShijiTension_SI - (Tp1 + Gslsn08.Sys.ConvertSn.TaniTrans(10, Gslsn08.Sys.ConvertSn.TaniTrans_Type.KG_S_TO_N_S))) / 2
            Dim Lx1 As Double

            Dim i1 As Integer, i3 As Integer, i4 As Integer
            ' Each pass tests one BunkatsuTension. The loop exits on a length match; otherwise the
            ' method returns when the bracket collapses or a NaN appears.
            While True
                Select Case Me._Houkou
                    Case 0 ' 東、南方向の場合
                        ' Direction 0 seeds support point 0 and walks the spans forward. Direction
                        ' 1 seeds support point N and walks backward, so each span uses the
                        ' neighbour computed on the previous step.
                        dtTsa2.Rows(0).Item(i) = BunkatsuTension                            ' 若番側：１区間目のへ支持点TSAを格納
                        dtTsb2.Rows(0).Item(i) = BunkatsuTension                            ' 老番側：１区間目のへ支持点TSAを格納
                        ' Lx1 restarts at zero on every pass, so the sum covers only the current
                        ' trial.
                        Lx1 = 0

                        i1 = 1 : i3 = Me._dtEnsen.Rows.Count : i4 = 1
                    Case 1 ' 西,北方向の場合
                        dtTsa2.Rows(Me._dtEnsen.Rows.Count).Item(i) = BunkatsuTension        ' 最終区間目のへ支持点TSBを格納
                        dtTsb2.Rows(Me._dtEnsen.Rows.Count).Item(i) = BunkatsuTension        ' 最終区間目のへ支持点TSBを格納

                        Lx1 = 0

                        i1 = Me._dtEnsen.Rows.Count : i3 = 1 : i4 = -1
                End Select

                For j1 As Integer = i1 To i3 Step i4
                    Select Case Me._Houkou
                        Case 0 ' 東、南

#Region " 事前計算 "
                            ' Row j1−1 of the span tables describes the span between support
                            ' points j1−1 and j1.
                            Dim shijiHeight As Double = Me._dtHoseiShijiKouteisa.Rows(j1 - 1)("補正支持点高低差")
                            Dim MicroS As Double = Me._dtEnsen.Rows(j1 - 1)("S(m)")                                 ' S(m)

                            ' The next support's tension adds the height difference times the
                            ' vertical load per metre. For example, Tsb 10000 N, height 5 m,
                            ' weight 10 N/m and coefficient 1.5 give 10075 N.
                            dtTsa2.Rows(j1).Item(i) = CDbl(dtTsb2.Rows(j1 - 1).Item(i)) + shijiHeight * Me._ShijiTaniWeight_SI * CDbl(Me._dtHukaKeisuu.Rows(j1 - 1)(i))   ' 若番側：支持点張力TSA[N]

                            ' The far-side tension is raised by the increase rate: with a rate of
                            ' 0.02, 10075 N becomes 10276.5 N, which then seeds the next span.
                            dtTsb2.Rows(j1).Item(i) = (1D + Me._ShijiTensionZoukaritsu) * CDbl(dtTsa2.Rows(j1).Item(i))  ' (1.0 + 割増率)

                            Dim unitLoad As Double = Me._ShijiTaniWeight_SI * CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i))
                            Dim TSA1 As Double = dtTsb2.Rows(j1 - 1).Item(i)  ' 老番側：支持点張力TSB［N］
                            Dim TSB2 As Double = dtTsb2.Rows(j1).Item(i)                ' 老番側：支持点張力TSB［N］
                            Dim TSA2 As Double = dtTsa2.Rows(j1).Item(i)

                            ' 算出した支持線張力を求める
                            Dim ret As Double = Calc_SuiheiTension(unitLoad, MicroS, TSA1, TSA2)    ' 水平張力の計算

                            ' A NaN horizontal tension ends the whole calculation before anything
                            ' is copied into the _Si fields.
                            If Double.IsNaN(ret) Then
                                Return ClsCHR.CalcResult.OverflowExceptionNaN
                            End If
                            dtTsb2.Rows(j1).Item(i) = TSB2
                            dtTo2.Rows(j1 - 1).Item(i) = ret
                            dtTsa2.Rows(j1).Item(i) = TSA2
                            ' Mid-span sag uses the parabolic approximation w·k·S²/(8·To).
                            dtDipXS2.Rows(j1 - 1).Item(i) = _ShijiTaniWeight_SI * CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i)) * CDbl(Me._dtEnsen.Rows(j1 - 1)("S(m)")) ^ 2 / 8.0 / CDbl(dtTo2.Rows(j1 - 1).Item(i)) ' Dipm

                            ' Span length is the chord term S + h²/(2S) plus the sag term
                            ' w²k²S³/(24·To²). The sum is divided by (1 + To/(E·A)) to take out
                            ' the elastic stretch at tension To.
                            dtLx2.Rows(j1 - 1).Item(i) = (CDbl(Me._dtEnsen.Rows(j1 - 1)("S(m)")) + shijiHeight ^ 2 / 2 / CDbl(Me._dtEnsen.Rows(j1 - 1)("S(m)")) + Me._ShijiTaniWeight_SI ^ 2 _
                                                   * CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i)) ^ 2 * CDbl(Me._dtEnsen.Rows(j1 - 1)("S(m)")) ^ 3 / 24 / CDbl(dtTo2.Rows(j1 - 1).Item(i)) ^ 2) _
                                                    / (1 + CDbl(dtTo2.Rows(j1 - 1).Item(i)) / Me._ShijiDanseikeisuu_SI / 1 / Me._ShijiDanmenseki)                    ' Lx
                            Lx1 += CDbl(dtLx2.Rows(j1 - 1).Item(i))
                            ' For column 0, D2m and L2m are overwritten on every pass, so they end
                            ' up holding the converged trial. Other columns update them only after
                            ' convergence.
                            If i = 0 Then
                                dtD2m.Rows(j1 - 1)(0) = CDbl(dtDipXS2.Rows(j1 - 1).Item(i))
                                ' sin(atan(x)), with x = wind load / (w·k), takes the sag
                                ' component at the angle the combined load makes with the
                                ' vertical.
                                dtL2m.Rows(j1 - 1)(0) = CDbl(dtDipXS2.Rows(j1 - 1).Item(i)) * Math.Sin(Math.Atan(dblFwmGross / Me._ShijiTaniWeight_SI / CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i))))
                            End If
#End Region
                        Case 1 ' 西、北
#Region " 事前計算 "
                            ' Walking backward, the height difference is negated because each step
                            ' now goes from support j1 to support j1−1.
                            Dim shijiHeight As Double = (-1) * CDbl(Me._dtHoseiShijiKouteisa.Rows(j1 - 1)("補正支持点高低差"))
                            Dim MicroS As Double = Me._dtEnsen.Rows(j1 - 1)("S(m)")                                         ' S(m)
                            ' Tension flows from support j1 to j1−1 here, so the same formulas
                            ' fill row j1−1 of both support tables.
                            dtTsa2.Rows(j1 - 1).Item(i) = CDbl(dtTsb2.Rows(j1).Item(i)) + shijiHeight * Me._ShijiTaniWeight_SI * CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i))           ' 若番側：支持点張力TSA[N]

                            dtTsb2.Rows(j1 - 1).Item(i) = (1D + Me._ShijiTensionZoukaritsu) * CDbl(dtTsa2.Rows(j1 - 1).Item(i)) ' (1.0 + 割増率)

                            Dim unitLoad As Double = Me._ShijiTaniWeight_SI * CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i))

                            Dim TSA1 As Double = dtTsb2.Rows(j1).Item(i)  ' 老番側：支持点張力TSB［N］
                            Dim TSB2 As Double = dtTsb2.Rows(j1 - 1).Item(i)                ' 若番側：老番点張力TSB［N］
                            Dim TSA2 As Double = dtTsa2.Rows(j1 - 1).Item(i)

                            ' 算出した支持線張力を求める
                            Dim ret As Double = Calc_SuiheiTension(unitLoad, MicroS, TSA1, TSA2)	' 水平張力の計算

                            If Double.IsNaN(ret) Then
                                Return ClsCHR.CalcResult.OverflowExceptionNaN
                            End If
                            dtTsb2.Rows(j1 - 1).Item(i) = TSB2
                            dtTo2.Rows(j1 - 1).Item(i) = ret
                            dtTsa2.Rows(j1 - 1).Item(i) = TSA2
                            dtDipXS2.Rows(j1 - 1).Item(i) = Me._ShijiTaniWeight_SI * CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i)) * CDbl(Me._dtEnsen.Rows(j1 - 1)("S(m)")) ^ 2 / 8.0 / CDbl(dtTo2.Rows(j1 - 1).Item(i)) ' Dipm
                            dtLx2.Rows(j1 - 1).Item(i) = (CDbl(Me._dtEnsen.Rows(j1 - 1)("S(m)")) + shijiHeight ^ 2 / 2 / CDbl(Me._dtEnsen.Rows(j1 - 1)("S(m)")) + Me._ShijiTaniWeight_SI ^ 2 _
                                                   * CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i)) ^ 2 * CDbl(Me._dtEnsen.Rows(j1 - 1)("S(m)")) ^ 3 / 24 / CDbl(dtTo2.Rows(j1 - 1).Item(i)) ^ 2) _
                                                    / (1 + CDbl(dtTo2.Rows(j1 - 1).Item(i)) / Me._ShijiDanseikeisuu_SI / 1 / Me._ShijiDanmenseki)                               ' Lx
                            Lx1 += CDbl(dtLx2.Rows(j1 - 1).Item(i))
                            If i = 0 Then
                                dtD2m.Rows(j1 - 1)(0) = CDbl(dtDipXS2.Rows(j1 - 1).Item(i))
                                dtL2m.Rows(j1 - 1)(0) = CDbl(dtDipXS2.Rows(j1 - 1).Item(i)) * Math.Sin(Math.Atan(dblFwmGross / Me._ShijiTaniWeight_SI / CDbl(Me._dtHukaKeisuu.Rows(j1 - 1).Item(i))))
                            End If
#End Region
                    End Select
                Next

                Dim Lx_x As Double = Lx1
                ' Both lengths are rounded to two decimals, and an exact match ends the search for
                ' this column.
                If Gslsn08.Sys.MathSn.MyRound(Lx_x, 2, False, "") = Gslsn08.Sys.MathSn.MyRound(CDbl(Me._dtIniTension.Rows(1)("最大荷重状態支持線実長【L1TO】")), 2, False, "") Then
                    ' For later columns, each span keeps the largest sag seen so far. Its L2m is
                    ' recomputed with the load coefficient of the column that produced that sag.
                    If i <> 0 Then
                        For n As Integer = 0 To Me._dtEnsen.Rows.Count - 1
                            If CDbl(dtDipXS2.Rows(n).Item(i)) > CDbl(dtD2m.Rows(n).Item(0)) Then
                                dtD2m.Rows(n).Item(0) = dtDipXS2.Rows(n).Item(i)
                                dtL2m.Rows(n).Item(0) = CDbl(dtD2m.Rows(n).Item(0)) * Math.Sin(Math.Atan(dblFwmGross / Me._ShijiTaniWeight_SI / CDbl(Me._dtHukaKeisuu.Rows(n).Item(i))))
                            End If
                        Next
                    End If
                    Exit While
                ElseIf (Gslsn08.Sys.MathSn.MyRound(Lx_x, 2, False, "") < Gslsn08.Sys.MathSn.MyRound(CDbl(Me._dtIniTension.Rows(1)("最大荷重状態支持線実長【L1TO】")), 2, False, "")) Then
                    Tp2 = BunkatsuTension
                    BunkatsuTension = BunkatsuTension - (BunkatsuTension - Tp1) / 2

                    ' When the trial equals Tp1 to ten decimals, the bracket has collapsed without
                    ' a match, and this is reported as MaxShijiTensionSmall.
                    If Gslsn08.Sys.MathSn.MyRound(BunkatsuTension - Tp1, 10, False, "") = 0 Then
                        Return ClsCHR.CalcResult.MaxShijiTensionSmall
                    End If
                ElseIf (Gslsn08.Sys.MathSn.MyRound(Lx_x, 2, False, "") > Gslsn08.Sys.MathSn.MyRound(CDec(Me._dtIniTension.Rows(1)("最大荷重状態支持線実長【L1TO】")), 2, False, "")) Then
                    Tp1 = BunkatsuTension
                    BunkatsuTension = BunkatsuTension + (Tp2 - BunkatsuTension) / 2

                    ' This mirrors the lower-side check: a trial that has reached Tp2 means no
                    ' tension in the bracket matches.
                    If Gslsn08.Sys.MathSn.MyRound(CDec(Tp2 - BunkatsuTension), 10, False, "") = 0 Then
                        Return ClsCHR.CalcResult.MaxShijiTensionSmall
                    End If
                Else
                    ' Reached only when neither rounded comparison holds; the search then ends
                    ' with the current trial.
                    Exit While
                End If
            End While

        Next

        ' Results are stored only after every column has converged. SyougaibutsuKentou(True) below
        ' reads _dtD2m_Si, so these assignments must come first.
        Me._dtTsa2_Si = dtTsa2.Copy
        Me._dtTsb2_Si = dtTsb2.Copy
        Me._dtTo2_Si = dtTo2.Copy
        Me._dtLx2_Si = dtLx2.Copy

        Me._dtDip2_Si = dtDipXS2.Copy

        Me._dtD2m_Si = dtD2m.Copy
        Me._dtL2m_Si = dtL2m.Copy
        '検討
        SyougaibutsuKentou(True)
        ' Any span marked Not OK fails the whole result. Spans without an obstacle keep
        ' placeholder text and never fail.
        For i As Integer = 0 To Me._dtSyougaibutsuKentou_Si.Rows.Count - 1
            If Me._dtSyougaibutsuKentou_Si.Rows(i)("結　果").ToString() = "Not OK" _
            Then
                Return ClsCHR.CalcResult.CollisionWithObstacle_Si
            End If
        Next
        Return ClsCHR.CalcResult.Complete
    End Function

    ''' <summary>障害物検討を行う</summary>
    ''' <param name="blnSi">True:SI／False:CGS</param>
    Private Function SyougaibutsuKentou(ByVal blnSi As Boolean,
                           ByVal j As Integer,
                           ByVal dtDip2 As System.Data.DataTable) As Boolean
        ' Checks each span's clearance using column j of the supplied sag table and stores the
        ' table in the SI or CGS field chosen by blnSi. The return value is always True.
        Using dt As New Data.DataTable("障害物検討結果")
            dt.Columns.Add("径　間", GetType(System.String))
            dt.Columns.Add("障害物位置での最大弛度", GetType(System.String))
            dt.Columns.Add("制限弛度との比較", GetType(System.String))
            dt.Columns.Add("障害物位置での制限弛度", GetType(System.String))
            dt.Columns.Add("結　果", GetType(System.String))

            For i As Integer = 0 To Me._dtEnsen.Rows.Count - 1

                ' Every span starts with placeholder dashes; only spans with a nonzero obstacle
                ' position a(m) are evaluated.
                dt.Rows.Add(Me._dtEnsen.Rows(i)("鉄塔～鉄塔"),
                            "―――", "―", "―――", "―――")

                If CDec(Me._dtEnsen.Rows(i)("a(m)")) <> 0 Then
                    ' Parabolic sag at fraction r = a/S along the span is 4·D·r·(1−r). For
                    ' example, D = 2.0 m, a = 30 m and S = 120 m give r = 0.25 and 1.5 m.
                    Dim dblAtoS As Double = CDbl(Me._dtEnsen.Rows(i)("a(m)")) / CDbl(Me._dtEnsen.Rows(i)("S(m)"))
                    Dim dipa As Double = 4 * CDbl(dtDip2.Rows(i).Item(j)) * dblAtoS * (1 - dblAtoS)

                    Dim delTa As Double
                    Select Case Me._KentouJyoutai
                        Case 1 ' 氷雪荷重時風上推定荷重時
                            ' In state 1, the sag of the attached line between hangers,
                            ' w·space²/(8·T) in CGS values, is added. Every other state adds
                            ' nothing.
                            delTa = Me._HuzokuTaniWeight_CGS * Me._TsurikinSpace ^ 2 / 8.0 / Me._HuzokuIniTension_CGS
                        Case Else
                            delTa = 0
                    End Select
                    ' 障害物位置での最大弛度
                    dt.Rows(i)("障害物位置での最大弛度") = (delTa + dipa).ToString("0.00")
                    dt.Rows(i)("障害物位置での制限弛度") = (CDbl(Me._dtEnsen.Rows(i)("c(m)")) - CDbl(Me._dtEnsen.Rows(i)("δ(m)"))).ToString("0.0")
                    ' The limit is c − δ. The comparison uses unrounded values, so the displayed
                    ' strings (two and one decimals) can look equal on a failing row.
                    If CDbl(Me._dtEnsen.Rows(i)("c(m)")) - CDbl(Me._dtEnsen.Rows(i)("δ(m)")) < (delTa + dipa) Then
                        dt.Rows(i)("制限弛度との比較") = "≧"
                        dt.Rows(i)("結　果") = "Not OK"
                    Else
                        dt.Rows(i)("結　果") = "OK"
                        dt.Rows(i)("制限弛度との比較") = "<"
                    End If
                End If
            Next

            If blnSi Then
                ' Copying keeps the result after dt is disposed at the end of the Using block.
                Me._dtSyougaibutsuKentou_Si = dt.Copy()
            Else
                Me._dtSyougaibutsuKentou_Cgs = dt.Copy()
            End If

            Return True

        End Using
    End Function

    ''' <summary>障害物検討を行う</summary>
    ''' <param name="blnSi">True:SI／False:CGS</param>
    Private Sub SyougaibutsuKentou(ByVal blnSi As Boolean)
        ' Checks clearance using each span's stored maximum sag D2M directly, without scaling it
        ' to the obstacle position. The sag is read from the SI or CGS table according to blnSi.
        Using dtSyougaibutsuKentou As New Data.DataTable("障害物検討結果")
            Dim a_m As Double
            Dim c_m As Double
            Dim delta_m As Double
            Dim D2_m As Double

            dtSyougaibutsuKentou.Columns.Add("径　間", GetType(System.String))
            dtSyougaibutsuKentou.Columns.Add("障害物位置での最大弛度", GetType(System.String))
            dtSyougaibutsuKentou.Columns.Add("制限弛度との比較", GetType(System.String))
            dtSyougaibutsuKentou.Columns.Add("障害物位置での制限弛度", GetType(System.String))
            dtSyougaibutsuKentou.Columns.Add("結　果", GetType(System.String))

            For i As Integer = 0 To Me._dtEnsen.Rows.Count - 1

                dtSyougaibutsuKentou.Rows.Add(Me._dtEnsen.Rows(i)("鉄塔～鉄塔"),
                                              "―――", "―", "―――", "―――")

                ' Cell values are converted implicitly to Double, so every span row needs numeric
                ' a, c and δ entries even when a is zero.
                a_m = Me._dtEnsen.Rows(i)("a(m)")
                c_m = Me._dtEnsen.Rows(i)("c(m)")
                delta_m = Me._dtEnsen.Rows(i)("δ(m)")
                If blnSi Then
                    D2_m = Me._dtD2m_Si.Rows(i)("D2M")
                Else
                    D2_m = Me._dtD2m_Cgs.Rows(i)("D2M")
                End If

                If a_m <> 0 Then

                    dtSyougaibutsuKentou.Rows(i)("障害物位置での最大弛度") = D2_m.ToString("0.00")
                    dtSyougaibutsuKentou.Rows(i)("障害物位置での制限弛度") = (c_m - delta_m).ToString("0.0")

                    ' Same rule as the other overload: the span fails when the limit c − δ is
                    ' smaller than the sag.
                    If c_m - delta_m < D2_m Then
                        dtSyougaibutsuKentou.Rows(i)("制限弛度との比較") = "≧"
                        dtSyougaibutsuKentou.Rows(i)("結　果") = "Not OK"
                    Else
                        dtSyougaibutsuKentou.Rows(i)("結　果") = "OK"
                        dtSyougaibutsuKentou.Rows(i)("制限弛度との比較") = "<"
                    End If
                End If
            Next

            If blnSi Then
                ' Copying keeps the result after the local table is disposed with the Using block.
                Me._dtSyougaibutsuKentou_Si = dtSyougaibutsuKentou.Copy
            Else
                Me._dtSyougaibutsuKentou_Cgs = dtSyougaibutsuKentou.Copy
            End If

        End Using
    End Sub
#End Region

End Class
