' Builds the initial-tension results for a run of spans and reports the outcome as a
' ClsCHR.CalcResult. InputDataGetSubTK copies the cable, rope and fitting properties from a
' ClsDataRenzoku into fields, keeping each quantity in both CGS and SI. CalcInitialTension is the
' entry point: it stores the input and the span table, prepares the data, builds the load-factor
' table with CalcHukaKeisuu, then runs the CGS and SI stages in a fixed order, returning at the
' first blocking result. CalcHukaKeisuu reads _dtEnsen and the unit-weight fields, so those must
' be filled before it runs. Calc_SuiheiTension returns the larger root of a quadratic built from
' its four arguments.
Imports sn = Gslsn08.Sys.ConvertSn
Imports st = Gslsn08.Sys.ConvertSn.TaniTrans_Type

Partial Public Class ClsCalcR
    Implements IDisposable

#Region "メンバー変数"

    '負荷係数に関するデータオブジェクト

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Each quantity is stored as read in the unit system the input uses (chosen by _Tani), and its
    ''' counterpart is derived with TaniTrans. A missing column or a non-numeric value makes the
    ''' DataRow indexer or CDec throw, so the method returns True or throws.
    ''' </summary>
    Private Function InputDataGetSubTK(ByVal idata As ClsDataRenzoku) As Boolean
        '各データを引き出す
        '測定器使用範囲テーブルのレコードを取得&データセットにセット

        '支持線から各データ代入
        _ShijisenType = idata.TKS02_ShijisenRD
        ' Types 0 and 1 read the same quantities from differently named columns. Any other type
        ' value assigns none of these fields, so they keep their earlier values.
        _drShijisen = idata.TKS02_ShijisenDr
        Select Case _ShijisenType
            Case 0 '鋼心アルミより線
                _ShijiTaniWeight_CGS = CDec(_drShijisen("単位重量"))
                _ShijiTaniWeight_SI = sn.TaniTrans(_ShijiTaniWeight_CGS, st.T2SI)

                _ShijiChokkei = CDec(_drShijisen("径"))
                _ShijiDanmenseki = CDec(_drShijisen("計算断面積"))
                _ShijiSetsudanKajyuu_CGS = CDec(_drShijisen("切断荷重_CGS"))
                _ShijiSetsudanKajyuu_SI = CDec(_drShijisen("切断荷重_SI"))

                ' For type 0 the elasticity comes from idata, not from the row. When _Tani is
                ' False the input is multiplied by 1000 before it is stored as CGS, so an input of
                ' 6.3 becomes 6300.
                If _Tani Then
                    _ShijiDanseikeisuu_SI = CDec(idata.TKS02_ShijisenDanseikeisuu)
                    _ShijiDanseiKeisuu_CGS = sn.TaniTrans(_ShijiDanseikeisuu_SI, st.SI2T)

                Else
                    _ShijiDanseiKeisuu_CGS = CDec(idata.TKS02_ShijisenDanseikeisuu) * 1000
                    _ShijiDanseikeisuu_SI = sn.TaniTrans(_ShijiDanseiKeisuu_CGS, st.T2SI)

                End If

            ' Type 1 takes weight, diameter, area and breaking load from the columns 重量, 直径, 合計断面積
            ' and 張力_*.
            Case 1 '鉄塔用ワイヤロープ
                _ShijiTaniWeight_CGS = CDec(_drShijisen("重量"))
                _ShijiTaniWeight_SI = sn.TaniTrans(_ShijiTaniWeight_CGS, st.T2SI)
                _ShijiChokkei = CDec(_drShijisen("直径"))
                _ShijiDanmenseki = CDec(_drShijisen("合計断面積"))
                _ShijiSetsudanKajyuu_CGS = CDec(_drShijisen("張力_CGS"))
                _ShijiSetsudanKajyuu_SI = CDec(_drShijisen("張力_SI"))

                If _Tani Then
                    ' For type 1 the elasticity is read from the row in the unit system selected
                    ' by _Tani, with no ×1000 scaling.
                    _ShijiDanseikeisuu_SI = CDec(_drShijisen("弾性係数_SI"))
                    _ShijiDanseiKeisuu_CGS = sn.TaniTrans(_ShijiDanseikeisuu_SI, st.SI2T)

                Else
                    _ShijiDanseiKeisuu_CGS = CDec(_drShijisen("弾性係数_CGS"))
                    _ShijiDanseikeisuu_SI = sn.TaniTrans(_ShijiDanseiKeisuu_CGS, st.T2SI)
                End If
        End Select

        ' This rate is set for every supporting-line type.
        _ShijiTensionZoukaritsu = CDec(idata.TKS02_ShijisenTensionZoukaritsu)

        '連結用線から各データ代入
        _HuzokuType = idata.TKS02_HuzokusenRDN
        _drHuzoku = idata.TKS02_HuzokusenDr
        ' Type 2 (none) assigns no Huzoku properties, so they keep their earlier values.
        Select Case _HuzokuType
            Case 0 '鋼心アルミより線

                _HuzokuTaniWeight_CGS = CDec(_drHuzoku("単位重量"))
                _HuzokuTaniWeight_SI = sn.TaniTrans(_HuzokuTaniWeight_CGS, st.T2SI)
                _HuzokuChokkei = CDec(_drHuzoku("径"))
                _HuzokuDanmenseki = CDec(_drHuzoku("計算断面積"))
                _HuzokuSetsudanKajyuu_CGS = CDec(_drHuzoku("切断荷重_CGS"))
                _HuzokuSetsudanKajyuu_SI = CDec(_drHuzoku("切断荷重_SI"))

            Case 1 '鉄塔用ワイヤロープ
                _HuzokuTaniWeight_CGS = CDec(_drHuzoku("重量"))
                _HuzokuTaniWeight_SI = sn.TaniTrans(_HuzokuTaniWeight_CGS, st.T2SI)

                _HuzokuChokkei = CDec(_drHuzoku("直径"))
                _HuzokuDanmenseki = CDec(_drHuzoku("合計断面積"))
                _HuzokuSetsudanKajyuu_CGS = CDec(_drHuzoku("張力_CGS"))
                _HuzokuSetsudanKajyuu_SI = CDec(_drHuzoku("張力_SI"))

            Case 2 'なし
                '　
        End Select

        '連結用線から
        '初期張力　
        If _HuzokuType <> 2 Then
            ' Reached only for Huzoku types other than 2. For type 2 both the initial tension and
            ' the tension-increase rate are left unchanged.
            If _Tani Then
                _HuzokuIniTension_SI = CDec(idata.TKS02_HuzokusenIniTension)
                _HuzokuIniTension_CGS = sn.TaniTrans(_HuzokuIniTension_SI, st.SI2T)

            Else
                _HuzokuIniTension_CGS = CDec(idata.TKS02_HuzokusenIniTension)
                _HuzokuIniTension_SI = sn.TaniTrans(_HuzokuIniTension_CGS, st.T2SI)
            End If

            '支持線設置時の増張力（％)
            _huzokuTensionZoukaritsu = CDec(idata.TKS02_HuzokusenTensionZoukaryou)
        End If


        ' The connecting rope has no type switch. Its columns are always read under the type-0
        ' names.
        _drRenketsuWR = idata.TKS02_RenketsuRopeDr


        '単位重量
        _RenketsuTaniWeight_CGS = CDec(_drRenketsuWR("単位重量"))
        _RenketsuTaniWeight_SI = sn.TaniTrans(_RenketsuTaniWeight_CGS, st.T2SI)
        '直径
        _RenketsuChokkei = CDec(_drRenketsuWR("径"))
        '連結用ワイヤ断面積
        _RenketsuDanmenseki = CDec(_drRenketsuWR("計算断面積"))
        '切断荷重
        _RenketsuSetsudanKajyuu_CGS = CDec(_drRenketsuWR("切断荷重_CGS"))
        _RenketsuSetsudanKajyuu_SI = CDec(_drRenketsuWR("切断荷重_SI"))


        If _Tani Then
            '初期張力　
            _RenketsuWRIniTension_SI = CDec(idata.TKS02_RenketsuRopeIniTension)
            _RenketsuWRIniTension_CGS = sn.TaniTrans(_RenketsuWRIniTension_SI, st.SI2T)

        Else
            '初期張力　
            _RenketsuWRIniTension_CGS = CDec(idata.TKS02_RenketsuRopeIniTension)
            _RenketsuWRIniTension_SI = sn.TaniTrans(_RenketsuWRIniTension_CGS, st.T2SI)

        End If

        '支持線設置時の増張力（％)
        _RenketsuWRTensionZoukaritsu = CDec(idata.TKS02_RenketsuRopeTensionZoukaritsu)

        '懸垂フィッティング重量（ｋｇ）
        _FE_Weight_CGS = CInt(idata.TKS03_SyuutanWeight)
        ' CInt rounds the fitting weight to a whole number, with midpoints going to the even value
        ' (12.5 becomes 12 and 13.5 becomes 14). The SI value is converted from that rounded
        ' number.
        _FE_Weight_SI = sn.TaniTrans(CDec(_FE_Weight_CGS), st.T2SI)

        ' This second rounded weight is added to _FE_Weight_CGS in CalcHukaKeisuu as
        ' feWeightTotal.
        _FE_WeightOther_CGS = CInt(idata.TKS03_SyuutanWeightOther)
        _FE_WeightOther_SI = sn.TaniTrans(CDec(_FE_WeightOther_CGS), st.T2SI)

        '釣金具総重量（ｋｇ）
        _TsurikinWeight_CGS = CDec(idata.TKS03_TsurikinWeight)
        _TsurikinWeight_SI = sn.TaniTrans(_TsurikinWeight_CGS, st.T2SI)

        '釣金具断面積
        _TsurikinDanmenseki = CDec(idata.TKS03_TsurikinDanmenseki)

        '釣金具間隔
        _TsurikinSpace = CDec(idata.TKS03_TsurikinSpace)

        '支持器重量（ｋｇ）
        _ShijikiWeight_CGS = CDec(idata.TKS03_ShijikiWeight)
        _ShijikiWeight_SI = sn.TaniTrans(_ShijikiWeight_CGS, st.T2SI)

        '支持点総張力（設計最大荷重）
        If _Tani Then
            ' The design maximum tension follows the same rule as the other tensions: it is stored
            ' as entered and the other unit is derived.
            _MaxShijiTension_SI = CDec(idata.TKS03_MaxShijiPointTension)
            _MaxShijiTension_CGS = sn.TaniTrans(_MaxShijiTension_SI, st.SI2T)
        Else
            _MaxShijiTension_CGS = CDec(idata.TKS03_MaxShijiPointTension)
            _MaxShijiTension_SI = sn.TaniTrans(_MaxShijiTension_CGS, st.T2SI)
        End If


        '送り基準　風圧荷重
        _SGWind = CInt(idata.TKS03_SGKentouWind)
        '方向　路線方向0,昇順1,降順2
        _Houkou = idata.TKS03_KaisyuuHoukou

        ' No path through this method returns False.
        Return True
    End Function

    ''' <summary>  
    ''' 張力を計算  
    ''' </summary>  
    Public Function CalcInitialTension(ByVal inputData As ClsDataRenzoku, ByVal dtEnsen As DataTable) As ClsCHR.CalcResult
        ' Both are stored before any step, because every method called below reads these fields
        ' rather than taking parameters.
        _IstMainInputData = inputData
        _dtEnsen = dtEnsen

        '支持点での計算用に、径間偏差量を補正する。
        ShijitenKouteisaHosei()

        '読込み処理
        If Not InputDataGetMain() Then
            ' Every False from InputDataGetMain is reported as DivideByZeroException, whatever its
            ' cause. This check and the correction above sit outside the Try, so exceptions they
            ' raise reach the caller.
            Return ClsCHR.CalcResult.DivideByZeroException  'ゼロ除算
        End If


        ' Exceptions raised from here on are returned as CalcResult.Exception instead of
        ' propagating.
        Try

            '負荷係数
            CalcHukaKeisuu()

            '最大荷重状態の値（CGS)
            Select Case CalcMaxKajyuuJyoutaiCgsValue()
                ' Only these two results stop the calculation. Any other value returned by a stage
                ' lets the next stage run, in the order CGS maximum, SI maximum, CGS installation,
                ' SI installation.
                Case ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                    Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                Case ClsCHR.CalcResult.OverflowExceptionNaN
                    Return ClsCHR.CalcResult.OverflowExceptionNaN
            End Select

            '最大荷重状態の値（SI)
            Select Case CalcMaxKajyuuJyoutaiSiValue()
                Case ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                    Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                Case ClsCHR.CalcResult.OverflowExceptionNaN
                    Return ClsCHR.CalcResult.OverflowExceptionNaN
            End Select

            '(最小荷重状態)(設置時)の値（CGS)
            Select Case CalcSyokiJyoutaiCgsValue()
                Case ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                    Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                Case ClsCHR.CalcResult.OverflowExceptionNaN
                    Return ClsCHR.CalcResult.OverflowExceptionNaN
            End Select

            '(最小荷重状態)(設置時)の値（SI)
            Select Case CalcSyokiJyoutaiSiValue()
                Case ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                    Return ClsCHR.CalcResult.ShijiT_ZoukaritsuHuge
                Case ClsCHR.CalcResult.OverflowExceptionNaN
                    Return ClsCHR.CalcResult.OverflowExceptionNaN
            End Select

            '表示用に丸め
            IniValueFormat()

            '支持線張力を算出
            Dim resultShijisenTension As ClsCHR.CalcResult
            Dim resultShijisenTensionSI As ClsCHR.CalcResult

            ' Both systems are computed before either result is checked, so the SI calculation
            ' runs even when the CGS one has already failed.
            resultShijisenTension = CalcShijisenTensionCgsValue()
            resultShijisenTensionSI = CalcShijisenTensionSiValue()

            ' Results are checked by priority: NaN, then MaxShijiTensionSmall, then collision. For
            ' example, an SI collision with a CGS NaN returns OverflowExceptionNaN. A collision in
            ' both systems returns the combined code.
            If resultShijisenTensionSI = ClsCHR.CalcResult.OverflowExceptionNaN OrElse _
               resultShijisenTension = ClsCHR.CalcResult.OverflowExceptionNaN Then
                Return ClsCHR.CalcResult.OverflowExceptionNaN
            ElseIf resultShijisenTensionSI = ClsCHR.CalcResult.MaxShijiTensionSmall OrElse _
                   resultShijisenTension = ClsCHR.CalcResult.MaxShijiTensionSmall Then
                Return ClsCHR.CalcResult.MaxShijiTensionSmall
            ElseIf resultShijisenTensionSI = ClsCHR.CalcResult.CollisionWithObstacle_Si AndAlso _
                   resultShijisenTension = ClsCHR.CalcResult.CollisionWithObstacle_Cgs Then
                Return ClsCHR.CalcResult.CollisionWithObstacle_SiCgs
            ElseIf resultShijisenTensionSI = ClsCHR.CalcResult.CollisionWithObstacle_Si Then
                Return ClsCHR.CalcResult.CollisionWithObstacle_Si
            ElseIf resultShijisenTension = ClsCHR.CalcResult.CollisionWithObstacle_Cgs Then
                Return ClsCHR.CalcResult.CollisionWithObstacle_Cgs
            End If

            ' States 0 and 2 compute the connecting-rope tension, and state 1 computes the wire
            ' tensions. Any other state computes neither.
            Select Case _KentouJyoutai
                Case 0, 2 '電線中間

                    '連結用ロープについて
                    '●連結用ロープ張力(CGS)を探す
                    CalcRenketsuRopeCgsTension()

                    '連結用ロープ張力(SI)を探す
                    CalcRenketsuRopeSiTension()

                Case 1     '遷移点
                    '電線の張力を求める
                    '電線３種類 × ３=９個
                    CalcEnsenCgsTension()

                    '電線の張力(SI)を求める
                    CalcEnsenSiTension()

            End Select

            '各種状態の計算を行う
            Dim result1 As ClsCHR.CalcResult
            Dim result2 As ClsCHR.CalcResult
            ' Both are run, but only DakikakuImaginaryNumber from either one stops the
            ' calculation. Other results from them are not checked.
            result1 = CalcVariousSituationCgs()
            result2 = CalcVariousSituationSi()

            If result1 = ClsCHR.CalcResult.DakikakuImaginaryNumber OrElse _
               result2 = ClsCHR.CalcResult.DakikakuImaginaryNumber Then

                Return ClsCHR.CalcResult.DakikakuImaginaryNumber
            End If

            ' Only the completion path reaches ValueFormat. Every early return above leaves the
            ' values unformatted.
            ValueFormat()

        Catch ex As Exception
            Return ClsCHR.CalcResult.Exception
        End Try

        Return ClsCHR.CalcResult.Complete

    End Function

    ''' <summary>  
    ''' ２次方程式を解く。ｆ(x)の解となるxの値を求める関数  
    ''' </summary>  
    ''' <remarks>
    ''' 高低差をカウントする場合の関数として使用</remarks>
    Private Function Calc_SuiheiTension(ByVal za As Double, ByVal zb As Double, ByVal zc As Double, ByVal zx As Double) As Double
        '○2次方程式解を返す関数
        '　引数　za,zb,zc,zx  数値
        '　戻値　f(x)の解となるxをかえす。


        Dim BB As Double
        ' BB, CC and DD are the coefficients of BB·T² − CC·T + DD = 0. The difference zc − zx is
        ' squared, so its sign does not matter.
        BB = Math.Pow(Gslsn08.Sys.MathSn.MyAbs(zc - zx), 2) / Math.Pow(za, 4) / Math.Pow(zb, 2)
        BB = BB + 2 / Math.Pow(za, 2)
        Dim CC As Double
        CC = (zc + zx) / Math.Pow(za, 2)
        Dim DD As Double
        DD = Math.Pow(zb, 2) / 4

        '判別式をくぐらす
        Dim Hanbetu As Double
        ' The discriminant of that quadratic decides how many real roots exist.
        Hanbetu = Math.Pow(CC, 2) - 4 * BB * DD
        Dim T0 As Double
        Dim TT As Double
        Dim TM As Double

        ' An exactly zero discriminant gives the double root CC/(2·BB), returned without taking a
        ' square root.
        If Hanbetu = 0 Then
            'おかしい
            TM = CC / 2 / BB
            Calc_SuiheiTension = TM
            Exit Function
        End If

        ' Example: za=1, zb=1, zc=3, zx=1 gives BB=6, CC=4, DD=0.25 and a discriminant of 10, so
        ' T0≈0.597 and TT≈0.070. With a negative discriminant Math.Sqrt yields NaN, the comparison
        ' below is False, and NaN is returned.
        T0 = (CC + Math.Sqrt(Math.Pow(CC, 2) - 4 * BB * DD)) / 2 / BB
        TT = (CC - Math.Sqrt(Math.Pow(CC, 2) - 4 * BB * DD)) / 2 / BB
        '大きい方をとる
        If T0 > TT Then
            Calc_SuiheiTension = T0
        Else
            Calc_SuiheiTension = TT
        End If

    End Function

    ''' <summary>
    ''' Builds the load-factor table: one row per row of _dtEnsen and one column for each step c
    ''' from 0 to n, where n is the row count. Each column marks how far the search has advanced
    ''' along the spans. The method returns True or throws.
    ''' </summary>
    Private Function CalcHukaKeisuu() As Boolean
        '# 負荷係数表の作成
        Const argTableName As String = "負荷係数"

        ' Both fitting weights are integers here. They are divided by each span length to give a
        ' load per unit length.
        Dim feWeightTotal As Integer = _FE_Weight_CGS + _FE_WeightOther_CGS
        Dim i As Integer
        Dim c As Integer
        Dim goal As Integer
        Dim d As Integer
        Dim stepValue As Integer                    '探査の向き
        Dim StartHuka As Double                     '起点負荷係数
        Dim GroupguessHuka As Double                '起点負荷係数
        Dim guess As Double                         '張力

        Using HukaTable As New DataTable(argTableName)

            '行をspanに基づき、作成する
            With HukaTable
                ' This creates n+1 columns named "0" to "n". They are String-typed, so the Double
                ' factors are stored as text.
                For i = 0 To _dtEnsen.Rows.Count
                    .Columns.Add(i.ToString, GetType(String))
                Next i
                For i = 0 To _dtEnsen.Rows.Count - 1
                    .Rows.Add()
                Next i

            End With

            'ループカードにより起点と探査点を制御
            '左回り
            Select Case _Houkou
                ' Direction 0 walks the rows from first to last, and direction 1 walks them from
                ' last to first.
                Case 0
                    '起点位置を探す
                    d = 0
                    goal = _dtEnsen.Rows.Count - 1
                    stepValue = 1

                Case 1
                    d = _dtEnsen.Rows.Count - 1
                    goal = 0
                    stepValue = -1
            End Select

            Select Case _KentouJyoutai
                Case 0   '電線中間
                    ' StartHuka is the factor for spans not yet reached and GroupguessHuka the
                    ' factor for spans already passed. Example: unit weights of 1.0 (supporting
                    ' line), 0.2 (connecting rope), 0.3 (attached line) and a hanger weight of 0.5
                    ' at a spacing of 0.5 give GroupguessHuka = 2.5.
                    StartHuka = 1
                    GroupguessHuka = (_ShijiTaniWeight_CGS + _RenketsuTaniWeight_CGS + _TsurikinWeight_CGS / _TsurikinSpace _
                                                                                    + _HuzokuTaniWeight_CGS) / _ShijiTaniWeight_CGS
                Case 1   '遷移点
                    StartHuka = (_ShijiTaniWeight_CGS + _RenketsuTaniWeight_CGS + _TsurikinWeight_CGS / _TsurikinSpace _
                                                                                    + _HikiTaniWeight_CGS) / _ShijiTaniWeight_CGS
                    GroupguessHuka = (_ShijiTaniWeight_CGS + _RenketsuTaniWeight_CGS + _TsurikinWeight_CGS / _TsurikinSpace _
                                                                                    + _HuzokuTaniWeight_CGS) / _ShijiTaniWeight_CGS
                Case 2   '終端角度点
                    StartHuka = (_ShijiTaniWeight_CGS + _RenketsuTaniWeight_CGS + _TsurikinWeight_CGS / _TsurikinSpace _
                                                                                    + _HuzokuTaniWeight_CGS) / _ShijiTaniWeight_CGS
                    GroupguessHuka = 1
            End Select


            ' Column 0 holds StartHuka in every row. In each later column c exactly one span gets
            ' its own guess.
            For c = 0 To _dtEnsen.Rows.Count
                For i = d To goal Step stepValue
                    ' guess adds the fitting load for this span. Continuing the example, 10 kg of
                    ' fittings over S(m)=50 adds 0.2, giving 2.7. A zero span length or
                    ' supporting-line unit weight throws here.
                    guess = (_ShijiTaniWeight_CGS + _RenketsuTaniWeight_CGS + _TsurikinWeight_CGS / _TsurikinSpace + _HuzokuTaniWeight_CGS _
                        + feWeightTotal / CDec(_dtEnsen.Rows(i)("S(m)"))) / _ShijiTaniWeight_CGS

                    Select Case _Houkou
                        Case 0
                            ' With n=3 and direction 0, column 2 holds GroupguessHuka in row 0,
                            ' guess in row 1 and StartHuka in row 2.
                            If c = 0 Then
                                HukaTable.Rows(i).Item(c) = StartHuka
                            Else
                                If (i = c - 1) Then
                                    HukaTable.Rows(i).Item(c) = guess
                                ElseIf (i < c - 1) Then
                                    HukaTable.Rows(i).Item(c) = GroupguessHuka
                                Else
                                    HukaTable.Rows(i).Item(c) = StartHuka
                                End If
                            End If

                        Case 1
                            If c = 0 Then
                                HukaTable.Rows(i).Item(c) = StartHuka
                            Else
                                ' Direction 1 mirrors this. Column c puts guess in row n−c,
                                ' GroupguessHuka in the rows after it and StartHuka in the rows
                                ' before it, so with n=3, column 1 marks row 2.
                                If i = _dtEnsen.Rows.Count - c Then
                                    HukaTable.Rows(i).Item(c) = guess
                                ElseIf i > _dtEnsen.Rows.Count - c Then
                                    HukaTable.Rows(i).Item(c) = GroupguessHuka
                                Else
                                    HukaTable.Rows(i).Item(c) = StartHuka
                                End If

                            End If
                    End Select

                Next i

            Next c

            ' The finished table is kept in _dtHukaKeisuu for the stages that run after this
            ' method.
            _dtHukaKeisuu = HukaTable

        End Using

        Return True
    End Function

#End Region

End Class
