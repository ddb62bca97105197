' Finds, by bisection, the tension at the starting support point that makes the cable's computed
' initial-state length match the maximum-load length L1TO, with one function for CGS units and one
' for SI. Each pass puts the current guess SYOKICYOUKA at the starting point and walks every span
' in the direction given by _Houkou. At each span it carries tension from one support to the next
' (TSA, TSB), gets a horizontal tension from Calc_SuiheiTension, and adds an elastically corrected
' span length to a running total. The total, rounded to 2 decimals, is compared with L1TO in
' _dtIniTension; a match stores LST2 and T1ST there. Otherwise the search range narrows and the
' walk repeats. The two functions differ only in units, in which _dtIniTension row they use (1 for
' CGS, 0 for SI) and in how they detect an exhausted range.
Option Explicit On

Imports Gslsn08.Sys

Partial Public Class ClsCalcR
    Implements IDisposable

#Region "変数宣言"


    '=====================
    '引数によるプロパティ
    '=====================
#Region "引数によるプロパティ"


#End Region

#End Region

#Region "関数"

#Region "最大張力状態値を求める為の2分法計算関数(CGS)"

    ''' <summary>
    ''' Returns Complete when the rounded lengths match, OverflowExceptionNaN as soon as any span's
    ''' horizontal tension is NaN, and ShijiT_ZoukaritsuHuge when the bisection range collapses. The
    ''' per-point tables are local and rebuilt on every call; only _dtIniTension row 1 is written,
    ''' and only on a match.
    ''' </summary>
    Private Function CalcSyokiJyoutaiCgsValue() As ClsCHR.CalcResult

        ' The three work tables hold one row per support point, so span k of _dtEnsen lies between
        ' rows k and k+1. The columns are typed String, so each Double is stored as text and read
        ' back with CDbl.
        Dim dtTS As New DataTable("初期張力の初期状態値の算出で生成_CGS")
        'TS 初期状態計算データテーブル_CGS

        Dim dtTSA As New DataTable("初期張力の初期状態値の算出で生成_CGS")
        'TSA 初期状態計算データテーブル_CGS

        Dim dtTOS As New DataTable("初期張力の初期状態値の算出で生成_CGS")
        'TOS 初期状態計算データテーブル_CGS

        Dim Kentouzyoutai As Double
        '検討状態荷重
        '※図-1⑨
        Dim TotalS As Double
        Dim sss As Double
        Dim SUBTotalS As Double
        Dim HUHOSEI_TENSION As Double

        Dim i As Integer            'カウンタ
        Dim iStart As Integer       'カウンタスタート値
        Dim iEnd As Integer         'カウンタエンド値
        Dim iAdd As Integer         '加算値（Step値）

        Dim TOS As Double

        Dim dChangingHight As Double    '個別計算で用いる補正後の支持点高低差

        Dim dChangingSun As Double

        Dim TSA As Double


        Dim TSB As Double           'TSB(i-1)


        Dim Min As Double           '初期張力差用

        Dim Max As Double           '初期張力差用

        Dim SYOKICYOUKA As Double   '初期張力差用



        '初期状態におけるデータテーブル設定
        dtTS.Columns.Add("TSA", GetType(String))
        dtTSA.Columns.Add("TSB", GetType(String))
        dtTOS.Columns.Add("TOS", GetType(String))

        ' Adds _dtEnsen.Rows.Count + 1 rows (0 through Count), one more than the number of spans,
        ' so both end points have a row whatever the direction.
        For i = 0 To _dtEnsen.Rows.Count

            dtTS.Rows.Add()
            dtTSA.Rows.Add()
            dtTOS.Rows.Add()

        Next

        '検討状態荷重をCGS単位に変換
        Select Case _KentouJyoutai
            Case 0 '検討状態において指示状態を選択する場合
                ' The factor scales the support cable's unit weight to the load being checked; 1
                ' means the cable's own weight alone.
                Kentouzyoutai = 1
            Case 1 '検討状態において搬器を選択する場合
                ' Example: support 1.0, connection 0.2, hanger 5 per spacing 10 (0.5) and haul 0.3
                ' give (1 + 0.2 + 0.5 + 0.3) / 1 = 2.0. Case 2 is the same with
                ' _HuzokuTaniWeight_CGS in place of the haul weight.
                Kentouzyoutai = CDbl((_ShijiTaniWeight_CGS + _RenketsuTaniWeight_CGS + _TsurikinWeight_CGS / _TsurikinSpace + _HikiTaniWeight_CGS) / _ShijiTaniWeight_CGS)
            Case 2 '検討状態において普属を選択する場合
                Kentouzyoutai = CDbl((_ShijiTaniWeight_CGS + _RenketsuTaniWeight_CGS + _TsurikinWeight_CGS / _TsurikinSpace + _HuzokuTaniWeight_CGS) / _ShijiTaniWeight_CGS)
        End Select

        ' The search range runs from 100 up to 10 below the maximum tension.
        Min = 100							        '初期張力差

        Max = _MaxShijiTension_CGS - 10			        '初期張力差

        ' This equals (Min + Max) / 2. For example, a maximum tension of 1000 gives Max = 990 and
        ' a first guess of 100 + (1000 − 110) / 2 = 545.
        SYOKICYOUKA = Min + (_MaxShijiTension_CGS - (Min + 10)) / 2		'初期張力差の中央値

        ' Each pass recomputes every span from the current guess. The loop ends only through a
        ' Return or the Exit Do in the raising branch.
        Do
            Select Case _Houkou
                ' Forward walk: the guess seeds row 0 and spans are visited from first to last.
                Case 0
                    dtTS.Rows(0).Item("TSA") = SYOKICYOUKA
                    dtTSA.Rows(0).Item("TSB") = SYOKICYOUKA
                    TotalS = 0

                    iStart = 1
                    iEnd = _dtEnsen.Rows.Count
                    iAdd = 1
                Case 1
                    ' Backward walk: the guess seeds the last row, and spans are visited from last
                    ' to first, filling rows i−1 from row i.
                    dtTS.Rows(_dtEnsen.Rows.Count).Item("TSA") = SYOKICYOUKA
                    dtTSA.Rows(_dtEnsen.Rows.Count).Item("TSB") = SYOKICYOUKA
                    TotalS = 0

                    iStart = _dtEnsen.Rows.Count
                    iEnd = 1
                    iAdd = -1
            End Select



            ' iStart, iEnd and iAdd come from the direction chosen above, so one For statement
            ' serves both walks. TotalS was reset there, so each pass sums afresh.
            For i = iStart To iEnd Step iAdd
                Select Case _Houkou
                    Case 0
                        ' Span i−1 in the span tables connects rows i−1 and i of the work tables.
                        dChangingHight = CDbl(_dtHoseiShijiKouteisa.Rows(i - 1).Item("補正支持点高低差"))   '補正後支持点高低差
                        sss = CDbl(_dtEnsen.Rows(i - 1).Item("S(m)"))

                        'TSA(i) = TSB(i - 1) + 補正後支持点高低差　*　検討状態　*　標準単位荷重		-- (6)
                        dtTS.Rows(i).Item("TSA") = CDbl(dtTSA.Rows(i - 1).Item("TSB")) + (dChangingHight * Kentouzyoutai * _ShijiTaniWeight_CGS)

                        'TSB(i) = [1 + 標準張力増加率] ＊ TSA(i)			-- (7)
                        dtTSA.Rows(i).Item("TSB") = CDbl(1 + _ShijiTensionZoukaritsu) * CDbl(dtTS.Rows(i).Item("TSA"))

                        ' This is the loaded unit weight passed to the horizontal tension
                        ' calculation. It is the same product used in equation (6).
                        dChangingSun = CDbl(_ShijiTaniWeight_CGS) * Kentouzyoutai


                        TSB = CDbl(dtTSA.Rows(i - 1).Item("TSB"))
                        HUHOSEI_TENSION = CDbl(dtTSA.Rows(i).Item("TSB"))
                        TSA = CDbl(dtTS.Rows(i).Item("TSA"))
                        ' Example for (6) and (7): TSB(0) = 545, height 10, factor 2 and unit
                        ' weight 1 give TSA(1) = 565. With a rate of 0.05, that gives TSB(1) =
                        ' 593.25. The call receives the previous point's TSB and this point's TSA.
                        TOS = Calc_SuiheiTension(dChangingSun, sss, TSB, TSA)

                        If Double.IsNaN(TOS) Then
                            Return ClsCHR.CalcResult.OverflowExceptionNaN
                        Else
                            ' Writes back the TSB captured before the call. TSA is rewritten from
                            ' the local that was passed to Calc_SuiheiTension, so any value that
                            ' call leaves in it is what the table keeps.
                            dtTSA.Rows(i).Item("TSB") = HUHOSEI_TENSION

                            dtTOS.Rows(i - 1).Item("TOS") = TOS
                            dtTS.Rows(i).Item("TSA") = TSA
                        End If


                        ' Span length = (S + h²/(2S) + (w·k)²·S³/(24·TOS²)) / (1 + TOS/(E·A)),
                        ' with E the elastic modulus field and A the cross-section field. Example:
                        ' S = 100, h = 10, w·k = 1, TOS = 1000 and E·A = 1e6 give (100 + 0.5 +
                        ' 0.0417) / 1.001 ≈ 100.441. Higher tension shortens the result, which is
                        ' what the bisection direction below relies on.
                        SUBTotalS = (CDbl(_dtEnsen.Rows(i - 1).Item("S(m)")) + (dChangingHight ^ 2 / 2 / CDbl(_dtEnsen.Rows(i - 1).Item("S(m)"))) + (CDbl(_ShijiTaniWeight_CGS) ^ 2 * (Kentouzyoutai ^ 2) * CDbl(_dtEnsen.Rows(i - 1).Item("S(m)")) ^ 3 / 24 / (CDbl(dtTOS.Rows(i - 1).Item("TOS")) ^ 2))) / (1 + (CDbl(dtTOS.Rows(i - 1).Item("TOS")) / CDbl(_ShijiDanseiKeisuu_CGS) / 1 / CDbl(_ShijiDanmenseki)))
                        TotalS += SUBTotalS

                    Case 1

                        '上の支持点が低い地点の場合（仮想支持点高低差が＋の場合【iが-1なのでマイナス】）
                        dChangingHight = -1 * CDbl(_dtHoseiShijiKouteisa.Rows(i - 1).Item("補正支持点高低差"))   '補正後支持点高低差
                        ' Heights are negated because the walk goes against the table order. The
                        ' TOS for span i−1 is still stored in row i−1, as in the forward walk.
                        sss = CDbl(_dtEnsen.Rows(i - 1).Item("S(m)"))

                        'TSA(i) = TSB(i - 1) + 補正後支持点高低差　*　検討状態　*　標準単位荷重		-- (6)
                        dtTS.Rows(i - 1).Item("TSA") = CDbl(dtTSA.Rows(i).Item("TSB")) + (dChangingHight * Kentouzyoutai * _ShijiTaniWeight_CGS)

                        'TSB(i) = [1 + 標準張力増加率] ＊ TSA(i)			-- (7)
                        dtTSA.Rows(i - 1).Item("TSB") = CDbl(1 + _ShijiTensionZoukaritsu) * CDbl(dtTS.Rows(i - 1).Item("TSA"))

                        dChangingSun = CDbl(_ShijiTaniWeight_CGS) * Kentouzyoutai


                        TSB = CDbl(dtTSA.Rows(i).Item("TSB"))
                        HUHOSEI_TENSION = CDbl(dtTSA.Rows(i - 1).Item("TSB"))  '補正してある場合、この値を保管しておく
                        TSA = CDbl(dtTS.Rows(i - 1).Item("TSA"))
                        ' Here TSB is the tension at the higher-index point already reached, and
                        ' TSA is the new one at row i−1.
                        TOS = Calc_SuiheiTension(dChangingSun, sss, TSB, TSA)

                        If Double.IsNaN(TOS) Then
                            Return ClsCHR.CalcResult.OverflowExceptionNaN
                        Else
                            dtTSA.Rows(i - 1).Item("TSB") = HUHOSEI_TENSION  '補正してあったらその値を返す
                            dtTOS.Rows(i - 1).Item("TOS") = TOS
                            dtTS.Rows(i - 1).Item("TSA") = TSA
                        End If


                        ' Same length formula as the forward walk, using the negated height (its
                        ' square is unchanged) and span i−1's horizontal tension.
                        SUBTotalS = (CDbl(_dtEnsen.Rows(i - 1).Item("S(m)")) + (dChangingHight ^ 2 / 2 / CDbl(_dtEnsen.Rows(i - 1).Item("S(m)"))) + (CDbl(_ShijiTaniWeight_CGS) ^ 2 * (Kentouzyoutai ^ 2) * CDbl(_dtEnsen.Rows(i - 1).Item("S(m)")) ^ 3 / 24 / (CDbl(dtTOS.Rows(i - 1).Item("TOS")) ^ 2))) / (1 + (CDbl(dtTOS.Rows(i - 1).Item("TOS")) / CDbl(_ShijiDanseiKeisuu_CGS) / 1 / CDbl(_ShijiDanmenseki)))

                        TotalS += SUBTotalS
                End Select

            Next i

            'ステップ(3) 以上の計算で求まった値を(Lst2)と呼ぶ（簡単の為）

            'ステップ(4) 次の条件を比較する
            sss = TotalS

            ' Comparing at 2 decimals is the convergence test. Lengths that differ only beyond the
            ' second decimal count as equal and end the search.
            If MathSn.MyRound(sss, 2, False, "") = MathSn.MyRound(CDbl(_dtIniTension.Rows(1).Item("最大荷重状態支持線実長【L1TO】")), 2, False, "") Then
                'ステップ(5) Lst2 ＝ L1TO の時 計算完了
                _dtIniTension.Rows(1).Item("初期状態支持線実長【LST2】") = sss
                _dtIniTension.Rows(1).Item("初期状態スタート点支持点張力【T1ST】") = SYOKICYOUKA
                Return ClsCHR.CalcResult.Complete
            ElseIf MathSn.MyRound(sss, 2, False, "") < MathSn.MyRound(CDbl(_dtIniTension.Rows(1).Item("最大荷重状態支持線実長【L1TO】")), 2, False, "") Then

                'ステップ(6) Lst2 ＜ L1to の時  今の値を上に退避後計算 

                Max = SYOKICYOUKA

                ' The total was too short, so the tension must drop: the old guess becomes Max and
                ' the new guess is the midpoint of Min and it. For example, Min 100 and guess 545
                ' give 322.5.
                SYOKICYOUKA -= ((SYOKICYOUKA - Min) / 2)
                If SYOKICYOUKA = Min OrElse SYOKICYOUKA = Max Then
                    ' When the halved step no longer changes the Double, the guess equals Min
                    ' or stays at Max exactly. The search then gives up with ShijiT_ZoukaritsuHuge instead of
                    ' looping forever.
                    Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                End If

            ElseIf MathSn.MyRound(sss, 2, False, "") > MathSn.MyRound(CDbl(_dtIniTension.Rows(1).Item("最大荷重状態支持線実長【L1TO】")), 2, False, "") Then

                'ステップ(7) Lst2 ＞ L1TO の時  今の値を下に退避後計算 

                Min = SYOKICYOUKA
                ' The total was too long, so the tension must rise: the old guess becomes Min and
                ' the new guess is the midpoint toward Max. For example, guess 545 and Max 990
                ' give 767.5.
                SYOKICYOUKA += ((Max - SYOKICYOUKA) / 2)
                ' Once the midpoint lands on Max or stays at Min the loop exits and also ends with
                ' ShijiT_ZoukaritsuHuge, so both exhausted bounds report the same result.
                If Max = SYOKICYOUKA OrElse Min = SYOKICYOUKA Then	'中間値がMAXと同じの場合
                    Exit Do
                End If

            Else
                ' Reached only when none of the three rounded comparisons holds, and returns
                ' Complete without writing to _dtIniTension.
                Return ClsCHR.CalcResult.Complete
            End If
        Loop


        ' Reached only through the Exit Do after the raising branch has run out of range.
        Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
    End Function

#End Region

#Region "最大張力状態値を求める為の2分法計算関数(SI)"

    ''' <summary>
    ''' Mirrors the CGS search using SI weights and the SI elastic modulus. It reads and writes row
    ''' 0 of _dtIniTension. The range is exhausted when the distance to a bound rounds to zero at 10
    ''' decimals, rather than when the values are exactly equal.
    ''' </summary>
    Private Function CalcSyokiJyoutaiSiValue() As ClsCHR.CalcResult

        Dim dtTS As New DataTable("初期張力の初期状態値の算出で生成_SI")
        'TS 初期状態計算データテーブル_SI

        Dim dtTSA As New DataTable("初期張力の初期状態値の算出で生成_SI")
        'TSA 初期状態計算データテーブル_SI

        Dim dtTOS As New DataTable("初期張力の初期状態値の算出で生成_SI")
        'TOS 初期状態計算データテーブル_SI

        Dim Kentouzyoutai As Double
        '検討状態荷重
        '※図-1⑨
        Dim TotalS As Double
        Dim sss As Double
        Dim SUBTotalS As Double
        Dim HUHOSEI_TENSION As Double

        Dim i As Integer            'カウンタ
        Dim iStart As Integer       'カウンタスタート値
        Dim iEnd As Integer         'カウンタエンド値
        Dim iAdd As Integer         '加算値（Step値）

        Dim TOS As Double

        Dim dChangingHight As Double    '個別計算で用いる補正後の支持点高低差

        Dim dChangingSun As Double

        Dim TSA As Double


        Dim TSB As Double           'TSB(i-1)


        Dim Min As Double           '初期張力差用

        Dim Max As Double           '初期張力差用

        Dim SYOKICYOUKA As Double   '初期張力差用



        '初期状態におけるデータテーブル設定
        dtTS.Columns.Add("TSA", GetType(String))
        dtTSA.Columns.Add("TSB", GetType(String))
        dtTOS.Columns.Add("TOS", GetType(String))

        ' As in the CGS search, this builds Count + 1 rows, one per support point.
        For i = 0 To _dtEnsen.Rows.Count

            dtTS.Rows.Add()
            dtTSA.Rows.Add()
            dtTOS.Rows.Add()

        Next

        '検討状態荷重をSI単位に変換
        Select Case _KentouJyoutai
            Case 0 '検討状態において指示状態を選択する場合
                Kentouzyoutai = 1
            Case 1 '検討状態において搬器を選択する場合
                ' The same weight ratio as in the CGS search. Because it is a ratio of like units,
                ' the factor itself has no units.
                Kentouzyoutai = CDbl((_ShijiTaniWeight_SI + _RenketsuTaniWeight_SI + _TsurikinWeight_SI / _TsurikinSpace + _HikiTaniWeight_SI) / _ShijiTaniWeight_SI)
            Case 2 '検討状態において普属を選択する場合
                Kentouzyoutai = CDbl((_ShijiTaniWeight_SI + _RenketsuTaniWeight_SI + _TsurikinWeight_SI / _TsurikinSpace + _HuzokuTaniWeight_SI) / _ShijiTaniWeight_SI)
        End Select

        ' The bounds 100 and 10 are converted with the same KG2N conversion, so the SI range
        ' covers the same interval as the CGS one.
        Min = ConvertSn.TaniTrans(100, ConvertSn.TaniTrans_Type.KG2N)						'初期張力差

        Max = _MaxShijiTension_SI - ConvertSn.TaniTrans(10, ConvertSn.TaniTrans_Type.KG2N)	'初期張力差

        ' Still the midpoint of Min and Max, now in converted units.
        SYOKICYOUKA = Min + (_MaxShijiTension_SI - (Min + ConvertSn.TaniTrans(10, ConvertSn.TaniTrans_Type.KG2N))) / 2		'初期張力差の中央値

        Do
            Select Case _Houkou
                Case 0
                    dtTS.Rows(0).Item("TSA") = SYOKICYOUKA
                    dtTSA.Rows(0).Item("TSB") = SYOKICYOUKA
                    TotalS = 0

                    iStart = 1
                    iEnd = _dtEnsen.Rows.Count
                    iAdd = 1
                Case 1
                    ' The backward walk seeds the last row, exactly as in the CGS search.
                    dtTS.Rows(_dtEnsen.Rows.Count).Item("TSA") = SYOKICYOUKA
                    dtTSA.Rows(_dtEnsen.Rows.Count).Item("TSB") = SYOKICYOUKA
                    TotalS = 0

                    iStart = _dtEnsen.Rows.Count
                    iEnd = 1
                    iAdd = -1
            End Select



            ' Same span walk as the CGS search, with SI weights. Each iteration rereads its span's
            ' horizontal length and corrected height.
            For i = iStart To iEnd Step iAdd
                Select Case _Houkou
                    Case 0
                        dChangingHight = CDbl(_dtHoseiShijiKouteisa.Rows(i - 1).Item("補正支持点高低差"))   '補正後支持点高低差
                        sss = CDbl(_dtEnsen.Rows(i - 1).Item("S(m)"))

                        'TSA(i) = TSB(i - 1) + 補正後支持点高低差　*　検討状態　*　標準単位荷重		-- (6)
                        dtTS.Rows(i).Item("TSA") = CDbl(dtTSA.Rows(i - 1).Item("TSB")) + (dChangingHight * Kentouzyoutai * _ShijiTaniWeight_SI)

                        'TSB(i) = [1 + 標準張力増加率] ＊ TSA(i)			-- (7)
                        dtTSA.Rows(i).Item("TSB") = CDbl(1 + _ShijiTensionZoukaritsu) * CDbl(dtTS.Rows(i).Item("TSA"))

                        dChangingSun = CDbl(_ShijiTaniWeight_SI) * Kentouzyoutai


                        TSB = CDbl(dtTSA.Rows(i - 1).Item("TSB"))
                        HUHOSEI_TENSION = CDbl(dtTSA.Rows(i).Item("TSB"))
                        TSA = CDbl(dtTS.Rows(i).Item("TSA"))
                        ' A NaN here ends the whole search at once. Tables and TotalS from this
                        ' pass are discarded, and _dtIniTension is not touched.
                        TOS = Calc_SuiheiTension(dChangingSun, sss, TSB, TSA)

                        If Double.IsNaN(TOS) Then
                            Return ClsCHR.CalcResult.OverflowExceptionNaN
                        Else
                            dtTSA.Rows(i).Item("TSB") = HUHOSEI_TENSION
                            dtTOS.Rows(i - 1).Item("TOS") = TOS
                            dtTS.Rows(i).Item("TSA") = TSA
                        End If


                        ' Same elastically corrected span length as the CGS search, dividing by
                        ' the SI elastic modulus times the cross section.
                        SUBTotalS = (CDbl(_dtEnsen.Rows(i - 1).Item("S(m)")) + (dChangingHight ^ 2 / 2 / CDbl(_dtEnsen.Rows(i - 1).Item("S(m)"))) + (CDbl(_ShijiTaniWeight_SI) ^ 2 * (Kentouzyoutai ^ 2) * CDbl(_dtEnsen.Rows(i - 1).Item("S(m)")) ^ 3 / 24 / (CDbl(dtTOS.Rows(i - 1).Item("TOS")) ^ 2))) / (1 + (CDbl(dtTOS.Rows(i - 1).Item("TOS")) / CDbl(_ShijiDanseikeisuu_SI) / 1 / CDbl(_ShijiDanmenseki)))
                        TotalS = TotalS + SUBTotalS

                    Case 1

                        '上の支持点が低い地点の場合（仮想支持点高低差が＋の場合【iが-1なのでマイナス】）
                        dChangingHight = -1 * CDbl(_dtHoseiShijiKouteisa.Rows(i - 1).Item("補正支持点高低差"))   '補正後支持点高低差
                        sss = CDbl(_dtEnsen.Rows(i - 1).Item("S(m)"))

                        'TSA(i) = TSB(i - 1) + 補正後支持点高低差　*　検討状態　*　標準単位荷重		-- (6)
                        dtTS.Rows(i - 1).Item("TSA") = CDbl(dtTSA.Rows(i).Item("TSB")) + (dChangingHight * Kentouzyoutai * _ShijiTaniWeight_SI)

                        'TSB(i) = [1 + 標準張力増加率] ＊ TSA(i)			-- (7)
                        dtTSA.Rows(i - 1).Item("TSB") = CDbl(1 + _ShijiTensionZoukaritsu) * CDbl(dtTS.Rows(i - 1).Item("TSA"))

                        dChangingSun = CDbl(_ShijiTaniWeight_SI) * Kentouzyoutai


                        TSB = CDbl(dtTSA.Rows(i).Item("TSB"))
                        HUHOSEI_TENSION = CDbl(dtTSA.Rows(i - 1).Item("TSB"))  '補正してある場合、この値を保管しておく
                        TSA = CDbl(dtTS.Rows(i - 1).Item("TSA"))
                        TOS = Calc_SuiheiTension(dChangingSun, sss, TSB, TSA)

                        If Double.IsNaN(TOS) Then
                            Return ClsCHR.CalcResult.OverflowExceptionNaN

                        Else
                            dtTSA.Rows(i - 1).Item("TSB") = HUHOSEI_TENSION  '補正してあったらその値を返す
                            dtTOS.Rows(i - 1).Item("TOS") = TOS
                            dtTS.Rows(i - 1).Item("TSA") = TSA

                        End If

                        SUBTotalS = (CDbl(_dtEnsen.Rows(i - 1).Item("S(m)")) + (dChangingHight ^ 2 / 2 / CDbl(_dtEnsen.Rows(i - 1).Item("S(m)"))) + (CDbl(_ShijiTaniWeight_SI) ^ 2 * (Kentouzyoutai ^ 2) * CDbl(_dtEnsen.Rows(i - 1).Item("S(m)")) ^ 3 / 24 / (CDbl(dtTOS.Rows(i - 1).Item("TOS")) ^ 2))) / (1 + (CDbl(dtTOS.Rows(i - 1).Item("TOS")) / CDbl(_ShijiDanseikeisuu_SI) / 1 / CDbl(_ShijiDanmenseki)))

                        TotalS = TotalS + SUBTotalS
                End Select

            Next i

            'ステップ(3) 以上の計算で求まった値を(Lst2)と呼ぶ（簡単の為）

            'ステップ(4) 次の条件を比較する
            sss = TotalS

            ' Unlike the CGS search, this compares against and stores into row 0 of _dtIniTension.
            If MathSn.MyRound(sss, 2, False, "") = MathSn.MyRound(CDbl(_dtIniTension.Rows(0).Item("最大荷重状態支持線実長【L1TO】")), 2, False, "") Then
                'ステップ(5) Lst2 ＝ L1TO の時 計算完了
                _dtIniTension.Rows(0).Item("初期状態支持線実長【LST2】") = sss
                _dtIniTension.Rows(0).Item("初期状態スタート点支持点張力【T1ST】") = SYOKICYOUKA
                Return ClsCHR.CalcResult.Complete
            ElseIf MathSn.MyRound(sss, 2, False, "") < MathSn.MyRound(CDbl(_dtIniTension.Rows(0).Item("最大荷重状態支持線実長【L1TO】")), 2, False, "") Then

                'ステップ(6) Lst2 ＜ L1to の時  今の値を上に退避後計算 

                Max = SYOKICYOUKA

                ' Lowers the guess to the midpoint between Min and the old guess, which becomes
                ' the new Max.
                SYOKICYOUKA -= ((SYOKICYOUKA - Min) / 2)
                ' Once the guess is within 1e-10 of Min, further halving cannot change the result,
                ' so the search stops with ShijiT_ZoukaritsuHuge.
                If MathSn.MyRound(SYOKICYOUKA - Min, 10, False, "") = 0 Then
                    Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                End If

            ElseIf MathSn.MyRound(sss, 2, False, "") > MathSn.MyRound(CDbl(_dtIniTension.Rows(0).Item("最大荷重状態支持線実長【L1TO】")), 2, False, "") Then

                'ステップ(7) Lst2 ＞ L1TO の時  今の値を下に退避後計算 

                Min = SYOKICYOUKA
                SYOKICYOUKA += ((Max - SYOKICYOUKA) / 2)
                ' The raising branch ends the same way, within 1e-10 of Max, but by leaving the
                ' loop and reaching the final Return.
                If MathSn.MyRound(Max - SYOKICYOUKA, 10, False, "") = 0 Then	'中間値がMAXと同じの場合
                    Exit Do
                End If

            Else
                ' Only reached when none of the rounded comparisons holds, and returns Complete
                ' without storing LST2 or T1ST.
                Return ClsCHR.CalcResult.Complete
            End If
        Loop

        ' Returned after the raising branch has exhausted the range, giving the same code as the
        ' lowering branch.
        Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
    End Function


#End Region

#End Region

End Class
