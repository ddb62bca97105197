' Finds, for each load case, the starting support-line tension that makes the largest point
' tension under maximum load fall just below the allowed maximum, and records the longest
' resulting line length. Two private functions run the same search, one in CGS units and one in SI
' units. Each walks span by span from one end, chosen by _Houkou, raising the tension by height
' difference and a growth rate. It gets horizontal tension from Calc_SuiheiTension, derives an
' elastic span length, then bisects the starting tension. The CGS pass builds _dtIniTension and
' fills row 1, while the SI pass writes row 0 of that existing table.
Imports Gslsn08.Dlg
Imports Gslsn08.Com_Screen.DataSpread
Imports Gslsn08.Sys.ScreenSn
Imports Gslsn08.Sys.FileSn
Imports Gslsn08.Work
Imports VB = Microsoft.VisualBasic
Imports Gslsn08.Sys

Partial Public Class ClsCalcR : Implements IDisposable


#Region "■　ローカル変数"

#End Region
#Region "■　プロパティ"


#End Region
#Region "■　パブリックメソッド"

    ''' <summary>
    ''' Searches each load case column in CGS units, then stores the result table in _dtIniTension
    ''' and returns Complete. It returns OverflowExceptionNaN as soon as any horizontal tension is
    ''' NaN. It returns ShijiT_ZoukaritsuHuge when bisection stops narrowing before the peak tension
    ''' lands in the accepted window.
    ''' </summary>
    Private Function CalcMaxKajyuuJyoutaiCgsValue() As ClsCHR.CalcResult
        Dim loopEnd As Integer
        Dim loopStart As Integer
        Dim loopStep As Integer
        Dim totalLength As Double
        Dim maxPointTension As Double

        ' Result table with four text columns and two rows seeded with zeros. This method updates
        ' only the maximum-load length and tension of row 1; the SI method later uses row 0.
        Using dtTension As New DataTable("初期張力計算結果")
            dtTension.Columns.Add("初期状態支持線実長【LST2】", GetType(String))
            dtTension.Columns.Add("初期状態スタート点支持点張力【T1ST】", GetType(String))
            dtTension.Columns.Add("最大荷重状態支持線実長【L1TO】", GetType(String))
            dtTension.Columns.Add("最大荷重状態最大支持点張力【T2MAX】", GetType(String))

            Dim tensionMin, tensionMax, tensionMid As Double
            Dim maxTension, heightDiff, unitLoad, span, startTension, endTension, horizontalTension, endBaseTension As Double
            Dim y As Integer

            dtTension.Rows.Add(0, 0, 0, 0)
            dtTension.Rows.Add(0, 0, 0, 0)

            Dim dtTensionBase As New DataTable("初期張力の最大荷重状態値の算出で生成_CGS")
            Dim dtTensionUp As New DataTable("初期張力の最大荷重状態値の算出で生成_CGS")
            Dim dtHorizontal As New DataTable("初期張力の最大荷重状態値の算出で生成_CGS")
            Dim dtLength As New DataTable("初期張力の最大荷重状態値の算出で生成_CGS")

            ' With N spans in _dtEnsen, the loop runs N+1 times. Every table gets columns 0..N,
            ' tension tables get N+1 rows (support points 0..N), and horizontal and length tables
            ' get N rows (spans).
            For w As Integer = 0 To _dtEnsen.Rows.Count
                dtTensionBase.Columns.Add(w.ToString(), GetType(String))
                dtTensionUp.Columns.Add(w.ToString(), GetType(String))
                dtHorizontal.Columns.Add(w.ToString(), GetType(String))
                dtLength.Columns.Add(w.ToString(), GetType(String))
                If w < _dtEnsen.Rows.Count Then
                    dtHorizontal.Rows.Add()
                    dtLength.Rows.Add()
                End If
                dtTensionBase.Rows.Add()
                dtTensionUp.Rows.Add()
            Next

            ' Column x is one load case and reads column x of _dtHukaKeisuu, so that table needs
            ' at least N+1 columns and N rows. Bounds reset for each case: a maximum of 1000 gives
            ' min 100, max 990 and a first guess of 100 + (1000 - 110) / 2 = 545.
            For x As Integer = 0 To _dtEnsen.Rows.Count
                tensionMin = 100
                tensionMax = Convert.ToDouble(_MaxShijiTension_CGS - 10)
                tensionMid = tensionMin + (Convert.ToDouble(_MaxShijiTension_CGS) - (tensionMin + 10)) / 2

                Do
                    ' Case 0 seeds the guess at point 0 and walks spans 1..N forward; case 1 seeds
                    ' point N and walks back to span 1. Running length and peak restart on every
                    ' iteration, and the peak starts at the seed itself.
                    Select Case _Houkou
                        Case 0
                            dtTensionBase.Rows(0)(x) = tensionMid
                            dtTensionUp.Rows(0)(x) = tensionMid
                            totalLength = 0
                            maxPointTension = tensionMid
                            loopStart = 1
                            loopEnd = _dtEnsen.Rows.Count
                            loopStep = 1
                        Case 1
                            dtTensionBase.Rows(_dtEnsen.Rows.Count)(x) = tensionMid
                            dtTensionUp.Rows(_dtEnsen.Rows.Count)(x) = tensionMid
                            totalLength = 0
                            maxPointTension = tensionMid
                            loopStart = _dtEnsen.Rows.Count
                            loopEnd = 1
                            loopStep = -1
                    End Select

                    ' Span y joins points y-1 and y, and its inputs come from row y-1 of _dtEnsen,
                    ' _dtHoseiShijiKouteisa and _dtHukaKeisuu.
                    For y = loopStart To loopEnd Step loopStep
                        Select Case _Houkou
                            Case 0
                                heightDiff = Convert.ToDouble(_dtHoseiShijiKouteisa.Rows(y - 1)("補正支持点高低差"))
                                span = Convert.ToDouble(_dtEnsen.Rows(y - 1)("S(m)"))
                                ' Far-end base tension is the near end's grown tension plus height
                                ' difference × unit weight × load coefficient, for example 545 + 2
                                ' × 1.5 × 1 = 548. Applying a growth rate of 0.05 then gives
                                ' 575.4, which feeds the next span.
                                dtTensionBase.Rows(y)(x) = Convert.ToDouble(dtTensionUp.Rows(y - 1)(x)) + heightDiff * Convert.ToDouble(_ShijiTaniWeight_CGS) * Convert.ToDouble(_dtHukaKeisuu.Rows(y - 1)(x))
                                dtTensionUp.Rows(y)(x) = Convert.ToDouble(1 + _ShijiTensionZoukaritsu) * Convert.ToDouble(dtTensionBase.Rows(y)(x))
                                unitLoad = Convert.ToDouble(_ShijiTaniWeight_CGS) * Convert.ToDouble(_dtHukaKeisuu.Rows(y - 1)(x))
                                startTension = Convert.ToDouble(dtTensionUp.Rows(y - 1)(x))
                                endTension = Convert.ToDouble(dtTensionUp.Rows(y)(x))
                                endBaseTension = Convert.ToDouble(dtTensionBase.Rows(y)(x))
                                ' Horizontal tension takes the near end's grown tension and the
                                ' far end's base tension. A NaN aborts the whole calculation
                                ' before _dtIniTension is assigned.
                                horizontalTension = Calc_SuiheiTension(unitLoad, span, startTension, endBaseTension)
                                If Double.IsNaN(horizontalTension) Then
                                    Return ClsCHR.CalcResult.OverflowExceptionNaN
                                End If
                                dtTensionUp.Rows(y)(x) = endTension
                                dtHorizontal.Rows(y - 1)(x) = horizontalTension
                                dtTensionBase.Rows(y)(x) = endBaseTension
                                ' Span length is (S + h²/(2S) + (w·k)²·S³/(24H²)) divided by (1 +
                                ' H / elastic coefficient / cross-section). With S = 100, h = 2,
                                ' w·k = 1.5 and H = 500, the numerator is 100 + 0.02 + 0.375 =
                                ' 100.395.
                                dtLength.Rows(y - 1)(x) = (Convert.ToDouble(_dtEnsen.Rows(y - 1)("S(m)")) + heightDiff ^ 2 / 2 / Convert.ToDouble(_dtEnsen.Rows(y - 1)("S(m)")) + Convert.ToDouble(_ShijiTaniWeight_CGS) ^ 2 * Convert.ToDouble(_dtHukaKeisuu.Rows(y - 1)(x)) ^ 2 * Convert.ToDouble(_dtEnsen.Rows(y - 1)("S(m)")) ^ 3 / 24 / Convert.ToDouble(dtHorizontal.Rows(y - 1)(x)) ^ 2) / (1 + Convert.ToDouble(dtHorizontal.Rows(y - 1)(x)) / Convert.ToDouble(_ShijiDanseiKeisuu_CGS) / 1 / Convert.ToDouble(_ShijiDanmenseki))
                                totalLength += Convert.ToDouble(dtLength.Rows(y - 1)(x))
                                ' The peak keeps the largest grown tension at any point along the
                                ' line.
                                If maxPointTension < Convert.ToDouble(dtTensionUp.Rows(y)(x)) Then
                                    maxPointTension = Convert.ToDouble(dtTensionUp.Rows(y)(x))
                                End If
                            Case 1
                                ' Walking backwards flips the height difference sign, so the same
                                ' formula carries tension from point y to point y-1.
                                heightDiff = -1 * Convert.ToDouble(_dtHoseiShijiKouteisa.Rows(y - 1)("補正支持点高低差"))
                                span = Convert.ToDouble(_dtEnsen.Rows(y - 1)("S(m)"))
                                dtTensionBase.Rows(y - 1)(x) = Convert.ToDouble(dtTensionUp.Rows(y)(x)) + heightDiff * Convert.ToDouble(_ShijiTaniWeight_CGS) * Convert.ToDouble(_dtHukaKeisuu.Rows(y - 1)(x))
                                dtTensionUp.Rows(y - 1)(x) = Convert.ToDouble(1 + _ShijiTensionZoukaritsu) * Convert.ToDouble(dtTensionBase.Rows(y - 1)(x))
                                unitLoad = Convert.ToDouble(_ShijiTaniWeight_CGS) * Convert.ToDouble(_dtHukaKeisuu.Rows(y - 1)(x))
                                startTension = Convert.ToDouble(dtTensionUp.Rows(y)(x))
                                endTension = Convert.ToDouble(dtTensionUp.Rows(y - 1)(x))
                                endBaseTension = Convert.ToDouble(dtTensionBase.Rows(y - 1)(x))
                                horizontalTension = Calc_SuiheiTension(unitLoad, span, startTension, endBaseTension)
                                If Double.IsNaN(horizontalTension) Then
                                    Return ClsCHR.CalcResult.OverflowExceptionNaN
                                End If
                                dtTensionUp.Rows(y - 1)(x) = endTension
                                dtHorizontal.Rows(y - 1)(x) = horizontalTension
                                dtTensionBase.Rows(y - 1)(x) = endBaseTension
                                dtLength.Rows(y - 1)(x) = (Convert.ToDouble(_dtEnsen.Rows(y - 1)("S(m)")) + heightDiff ^ 2 / 2 / Convert.ToDouble(_dtEnsen.Rows(y - 1)("S(m)")) + Convert.ToDouble(_ShijiTaniWeight_CGS) ^ 2 * Convert.ToDouble(_dtHukaKeisuu.Rows(y - 1)(x)) ^ 2 * Convert.ToDouble(_dtEnsen.Rows(y - 1)("S(m)")) ^ 3 / 24 / Convert.ToDouble(dtHorizontal.Rows(y - 1)(x)) ^ 2) / (1 + Convert.ToDouble(dtHorizontal.Rows(y - 1)(x)) / Convert.ToDouble(_ShijiDanseiKeisuu_CGS) / 1 / Convert.ToDouble(_ShijiDanmenseki))
                                totalLength += Convert.ToDouble(dtLength.Rows(y - 1)(x))
                                If maxPointTension < Convert.ToDouble(dtTensionUp.Rows(y - 1)(x)) Then
                                    maxPointTension = Convert.ToDouble(dtTensionUp.Rows(y - 1)(x))
                                End If
                        End Select
                    Next

                    maxTension = maxPointTension

                    ' A case is accepted when the peak, rounded to one decimal, lies in [maximum −
                    ' 20, maximum − 10], which is 980 to 990 for a maximum of 1000. It replaces
                    ' row 1 only when its total length beats the stored one, which starts at 0.
                    ' Row 1 therefore ends with the longest length over all accepted cases, paired
                    ' with that case's peak.
                    If MathSn.MyRound(maxTension, 1, False, "") >= Convert.ToDouble(MathSn.MyRound(_MaxShijiTension_CGS - 20, 1, False, "")) AndAlso Convert.ToDouble(MathSn.MyRound(_MaxShijiTension_CGS - 10, 1, False, "")) >= MathSn.MyRound(maxTension, 1, False, "") Then
                        If totalLength > Convert.ToDouble(dtTension.Rows(1)("最大荷重状態支持線実長【L1TO】")) Then
                            dtTension.Rows(1)("最大荷重状態支持線実長【L1TO】") = totalLength
                            dtTension.Rows(1)("最大荷重状態最大支持点張力【T2MAX】") = maxTension
                        End If
                        Exit Do
                    ElseIf MathSn.MyRound(maxTension, 1, False, "") < Convert.ToDouble(MathSn.MyRound(_MaxShijiTension_CGS - 20, 1, False, "")) Then
                        tensionMin = tensionMid
                        tensionMid += (tensionMax - tensionMid) / 2
                        If tensionMax = tensionMid OrElse tensionMid = tensionMin Then
                            Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                        End If
                    ElseIf MathSn.MyRound(maxTension, 1, False, "") > Convert.ToDouble(MathSn.MyRound(_MaxShijiTension_CGS - 10, 1, False, "")) Then
                        tensionMax = tensionMid
                        tensionMid -= (tensionMid - tensionMin) / 2
                        If tensionMid = tensionMin Then
                            Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                        End If
                    Else
                        Exit Do
                    End If
                Loop
            Next

            ' Assigned only after every load case has finished, so any early return leaves the
            ' earlier _dtIniTension in place.
            _dtIniTension = dtTension
            Return ClsCHR.CalcResult.Complete
        End Using
    End Function

    ''' <summary>
    ''' Runs the same search as the CGS method in SI units. Bounds and window offsets come from
    ''' converting the CGS values 100, 10 and 20 through ConvertSn.TaniTrans. No new result table is
    ''' built: row 0 of the existing _dtIniTension must already have the maximum-load columns, as
    ''' the CGS method provides.
    ''' </summary>
    Private Function CalcMaxKajyuuJyoutaiSiValue() As ClsCHR.CalcResult
        Dim loopEnd As Integer
        Dim loopStart As Integer
        Dim loopStep As Integer
        Dim totalLength As Double
        Dim maxPointTension As Double

        Dim tensionMin, tensionMax, tensionMid As Double
        Dim dtLength, dtHorizontal As DataTable
        ' Uses the same layout as the CGS pass: tension tables have rows 0..N, span tables have
        ' rows 0..N-1, columns 0..N hold load cases, and values are stored as text.
        Dim dtTensionBase As New DataTable("初期張力の最大荷重状態値の算出で生成_SI")
        Dim dtTensionUp As New DataTable("初期張力の最大荷重状態値の算出で生成_SI")
        dtHorizontal = New DataTable("初期張力の最大荷重状態値の算出で生成_SI")
        dtLength = New DataTable("初期張力の最大荷重状態値の算出で生成_SI")

        Dim maxTension, heightDiff, unitLoad, span, startTension, endTension, horizontalTension, endBaseTension As Double
        Dim w As Integer

        For u As Integer = 0 To _dtEnsen.Rows.Count
            dtTensionBase.Columns.Add(u.ToString(), GetType(String))
            dtTensionUp.Columns.Add(u.ToString(), GetType(String))
            dtHorizontal.Columns.Add(u.ToString(), GetType(String))
            dtLength.Columns.Add(u.ToString(), GetType(String))
            If u < _dtEnsen.Rows.Count Then
                dtHorizontal.Rows.Add()
                dtLength.Rows.Add()
            End If
            dtTensionBase.Rows.Add()
            dtTensionUp.Rows.Add()
        Next

        For v As Integer = 0 To _dtEnsen.Rows.Count
            ' The lower bound, the upper-bound offset and the offset in the first guess are the
            ' CGS figures 100 and 10 converted to SI, so the first guess sits midway in the same
            ' way as in CGS.
            tensionMin = Convert.ToDouble(ConvertSn.TaniTrans(100D, ConvertSn.TaniTrans_Type.CgsToSi))
            tensionMax = Convert.ToDouble(_MaxShijiTension_SI - ConvertSn.TaniTrans(10D, ConvertSn.TaniTrans_Type.CgsToSi))
            tensionMid = tensionMin + (Convert.ToDouble(_MaxShijiTension_SI) - (tensionMin + Convert.ToDouble(ConvertSn.TaniTrans(10D, ConvertSn.TaniTrans_Type.CgsToSi)))) / 2

            Do
                Select Case _Houkou
                    Case 0
                        dtTensionBase.Rows(0)(v) = tensionMid
                        dtTensionUp.Rows(0)(v) = tensionMid
                        totalLength = 0
                        maxPointTension = tensionMid
                        loopStart = 1
                        loopEnd = _dtEnsen.Rows.Count
                        loopStep = 1
                    Case 1
                        dtTensionBase.Rows(_dtEnsen.Rows.Count)(v) = tensionMid
                        dtTensionUp.Rows(_dtEnsen.Rows.Count)(v) = tensionMid
                        totalLength = 0
                        maxPointTension = tensionMid
                        loopStart = _dtEnsen.Rows.Count
                        loopEnd = 1
                        loopStep = -1
                End Select

                For w = loopStart To loopEnd Step loopStep
                    Select Case _Houkou
                        Case 0
                            heightDiff = Convert.ToDouble(_dtHoseiShijiKouteisa.Rows(w - 1)("補正支持点高低差"))
                            span = Convert.ToDouble(_dtEnsen.Rows(w - 1)("S(m)"))
                            ' Propagation uses the SI unit weight, but the growth rate
                            ' _ShijiTensionZoukaritsu is the same multiplier used by the CGS pass.
                            dtTensionBase.Rows(w)(v) = Convert.ToDouble(dtTensionUp.Rows(w - 1)(v)) + heightDiff * Convert.ToDouble(_ShijiTaniWeight_SI) * Convert.ToDouble(_dtHukaKeisuu.Rows(w - 1)(v))
                            dtTensionUp.Rows(w)(v) = Convert.ToDouble(1 + _ShijiTensionZoukaritsu) * Convert.ToDouble(dtTensionBase.Rows(w)(v))
                            unitLoad = Convert.ToDouble(_ShijiTaniWeight_SI) * Convert.ToDouble(_dtHukaKeisuu.Rows(w - 1)(v))
                            startTension = Convert.ToDouble(dtTensionUp.Rows(w - 1)(v))
                            endTension = Convert.ToDouble(dtTensionUp.Rows(w)(v))
                            endBaseTension = Convert.ToDouble(dtTensionBase.Rows(w)(v))
                            horizontalTension = Calc_SuiheiTension(unitLoad, span, startTension, endBaseTension)
                            If Double.IsNaN(horizontalTension) Then
                                Return ClsCHR.CalcResult.OverflowExceptionNaN
                            End If
                            dtTensionUp.Rows(w)(v) = endTension
                            dtHorizontal.Rows(w - 1)(v) = horizontalTension
                            dtTensionBase.Rows(w)(v) = endBaseTension
                            ' The elastic divisor uses _ShijiDanseikeisuu_SI but shares
                            ' _ShijiDanmenseki with the CGS formula.
                            dtLength.Rows(w - 1)(v) = (Convert.ToDouble(_dtEnsen.Rows(w - 1)("S(m)")) + heightDiff ^ 2 / 2 / Convert.ToDouble(_dtEnsen.Rows(w - 1)("S(m)")) + Convert.ToDouble(_ShijiTaniWeight_SI) ^ 2 * Convert.ToDouble(_dtHukaKeisuu.Rows(w - 1)(v)) ^ 2 * Convert.ToDouble(_dtEnsen.Rows(w - 1)("S(m)")) ^ 3 / 24 / Convert.ToDouble(dtHorizontal.Rows(w - 1)(v)) ^ 2) / (1 + Convert.ToDouble(dtHorizontal.Rows(w - 1)(v)) / Convert.ToDouble(_ShijiDanseikeisuu_SI) / 1 / Convert.ToDouble(_ShijiDanmenseki))
                            totalLength += Convert.ToDouble(dtLength.Rows(w - 1)(v))
                            If maxPointTension < Convert.ToDouble(dtTensionUp.Rows(w)(v)) Then
                                maxPointTension = Convert.ToDouble(dtTensionUp.Rows(w)(v))
                            End If
                        Case 1
                            heightDiff = -1 * Convert.ToDouble(_dtHoseiShijiKouteisa.Rows(w - 1)("補正支持点高低差"))
                            span = Convert.ToDouble(_dtEnsen.Rows(w - 1)("S(m)"))
                            dtTensionBase.Rows(w - 1)(v) = Convert.ToDouble(dtTensionUp.Rows(w)(v)) + heightDiff * Convert.ToDouble(_ShijiTaniWeight_SI) * Convert.ToDouble(_dtHukaKeisuu.Rows(w - 1)(v))
                            dtTensionUp.Rows(w - 1)(v) = Convert.ToDouble(1 + _ShijiTensionZoukaritsu) * Convert.ToDouble(dtTensionBase.Rows(w - 1)(v))
                            unitLoad = Convert.ToDouble(_ShijiTaniWeight_SI) * Convert.ToDouble(_dtHukaKeisuu.Rows(w - 1)(v))
                            startTension = Convert.ToDouble(dtTensionUp.Rows(w)(v))
                            endTension = Convert.ToDouble(dtTensionUp.Rows(w - 1)(v))
                            endBaseTension = Convert.ToDouble(dtTensionBase.Rows(w - 1)(v))
                            horizontalTension = Calc_SuiheiTension(unitLoad, span, startTension, endBaseTension)
                            If Double.IsNaN(horizontalTension) Then
                                Return ClsCHR.CalcResult.OverflowExceptionNaN
                            End If
                            dtTensionUp.Rows(w - 1)(v) = endTension
                            dtHorizontal.Rows(w - 1)(v) = horizontalTension
                            dtTensionBase.Rows(w - 1)(v) = endBaseTension
                            dtLength.Rows(w - 1)(v) = (Convert.ToDouble(_dtEnsen.Rows(w - 1)("S(m)")) + heightDiff ^ 2 / 2 / Convert.ToDouble(_dtEnsen.Rows(w - 1)("S(m)")) + Convert.ToDouble(_ShijiTaniWeight_SI) ^ 2 * Convert.ToDouble(_dtHukaKeisuu.Rows(w - 1)(v)) ^ 2 * Convert.ToDouble(_dtEnsen.Rows(w - 1)("S(m)")) ^ 3 / 24 / Convert.ToDouble(dtHorizontal.Rows(w - 1)(v)) ^ 2) / (1 + Convert.ToDouble(dtHorizontal.Rows(w - 1)(v)) / Convert.ToDouble(_ShijiDanseikeisuu_SI) / 1 / Convert.ToDouble(_ShijiDanmenseki))
                            totalLength += Convert.ToDouble(dtLength.Rows(w - 1)(v))
                            If maxPointTension < Convert.ToDouble(dtTensionUp.Rows(w - 1)(v)) Then
                                maxPointTension = Convert.ToDouble(dtTensionUp.Rows(w - 1)(v))
                            End If
                    End Select
                Next

                maxTension = maxPointTension

                ' The window is checked after rounding to three decimals, with the CGS offsets 20
                ' and 10 converted to SI. Accepted cases are compared against row 0 of
                ' _dtIniTension and written straight into it.
                If MathSn.MyRound(maxTension, 3, False, "") >= Convert.ToDouble(MathSn.MyRound(_MaxShijiTension_SI - ConvertSn.TaniTrans(20D, ConvertSn.TaniTrans_Type.CgsToSi), 3, False, "")) AndAlso Convert.ToDouble(MathSn.MyRound(_MaxShijiTension_SI - ConvertSn.TaniTrans(10D, ConvertSn.TaniTrans_Type.CgsToSi), 3, False, "")) >= MathSn.MyRound(maxTension, 3, False, "") Then
                    If totalLength > Convert.ToDouble(_dtIniTension.Rows(0)("最大荷重状態支持線実長【L1TO】")) Then
                        _dtIniTension.Rows(0)("最大荷重状態支持線実長【L1TO】") = totalLength
                        _dtIniTension.Rows(0)("最大荷重状態最大支持点張力【T2MAX】") = maxTension
                    End If
                    Exit Do
                ElseIf MathSn.MyRound(maxTension, 3, False, "") < Convert.ToDouble(MathSn.MyRound(_MaxShijiTension_SI - ConvertSn.TaniTrans(20D, ConvertSn.TaniTrans_Type.CgsToSi), 3, False, "")) Then
                    tensionMin = tensionMid
                    tensionMid += (tensionMax - tensionMid) / 2
                    ' Convergence is judged on the gap to the upper bound rounded to 10 decimals,
                    ' rather than on exact equality as in the CGS pass. The search therefore gives
                    ' up once the bounds are practically equal at that precision.
                    If MathSn.MyRound(tensionMax - tensionMid, 10, False, "") = 0 Then
                        Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                    End If
                ElseIf MathSn.MyRound(maxTension, 3, False, "") > Convert.ToDouble(MathSn.MyRound(_MaxShijiTension_SI - ConvertSn.TaniTrans(10D, ConvertSn.TaniTrans_Type.CgsToSi), 3, False, "")) Then
                    tensionMax = tensionMid
                    tensionMid -= (tensionMid - tensionMin) / 2
                    ' Applies the same rounded-gap test against the lower bound after moving down.
                    If MathSn.MyRound(tensionMid - tensionMin, 10, False, "") = 0 Then
                        Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                    End If
                Else
                    Exit Do
                End If
            Loop
        Next

        ' No table is assigned at the end because row 0 was updated in place as each case was
        ' accepted. A NaN or collapse return partway through keeps the updates made by earlier
        ' cases.
        Return ClsCHR.CalcResult.Complete
    End Function
#End Region

End Class
