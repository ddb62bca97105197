' Copies one calculation's input out of a ClsDataRenzoku object into fields shared across the
' partial ClsCalcR class, in two variants: InputDataGetSubTT reads the TTS02/TTS03 properties and
' InputDataGetSubEN reads the ENS02/ENS03 properties. For each wire kind, a type code picks which
' set of column names is read from that wire's row. Most weights and tensions are stored twice, as
' a CGS field and an SI field; one value is read and the other is derived through
' Sys.ConvertSn.TaniTrans, while break loads are read in both units straight from the row. The
' class flag _Tani decides which unit system user-entered tensions and elasticity are read in, so
' it must be set before either method runs. Both variants overwrite largely the same fields, and
' any field a variant does not reach keeps its previous value.
Option Strict Off
Option Explicit On

Imports Gslsn08
Imports System.Math

Partial Public Class ClsCalcR
    Implements System.IDisposable
    '-----------------------------------------------------------------------------
    '--- クラス内変数定義
    '-----------------------------------------------------------------------------
    '   指示線

    '   付属線

    '   連結

    '   引線

    '   Ｆ・Ｅ用
    '吊下金具等の質量（CGS単位）（kg)
    '吊下金具等の質量（SI単位）（N)
    '吊下金具等の受風面積（m^2/m)(SI単位)
    '吊下金具等の受風面積(m^2/m）(CGSは使用されない)

    '指示棒の質量（CGS単位）（kg)
    '指示棒の質量（SI単位）（N)

    '-----------------------------------------------------------------------------
    '--- 入力データ取得サブ ----------------------------------------------------
    Private Function InputDataGetSubTT( _
                    ByVal idata As ClsDataRenzoku _
                    ) As Boolean

        '統一スパンの場合　－－＞
        '１．指示線関係データ取得
        _ShijisenType = idata.TTS02_ShijisenRD
        ' Row describing the selected Shijisen; its column names depend on _ShijisenType, so it is
        ' only indexed inside the matching Case below.
        _drShijisen = idata.TTS02_ShijisenDr
        ' Only codes 0 and 1 are handled. Any other _ShijisenType matches no Case, so every Shiji
        ' weight, size, break-load and elasticity field keeps whatever it held before the call,
        ' either a previous call's result or the field default.
        Select Case _ShijisenType
            ' Case 0 reads columns 単位重量, 径, 計算断面積 and 切断荷重_*, whereas Case 1 reads 重量, 直径, 合計断面積
            ' and 張力_*. The row passed in must carry the column set for its code, or the lookup by
            ' name fails with an exception.
            Case 0  '設計用小数
                _ShijiTaniWeight_CGS = Convert.ToDecimal(_drShijisen("単位重量"))                                            '指示線単位重量（CGS単位）（kg/km=g/m）
                ' Only the CGS weight comes from the row; the SI weight is always derived from it,
                ' so the two cannot disagree.
                _ShijiTaniWeight_SI = Sys.ConvertSn.TaniTrans(_ShijiTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)    '指示線単位重量（SI単位）（N/m）
                _ShijiChokkei = Convert.ToDecimal(_drShijisen("径"))                                                     '指示線径（mm）
                _ShijiDanmenseki = Convert.ToDecimal(_drShijisen("計算断面積"))                                              '指示線断面積（mm2)
                ' Unlike the weight, the break load is read in both unit systems directly from the
                ' row, with no conversion between them.
                _ShijiSetsudanKajyuu_CGS = Convert.ToDecimal(_drShijisen("切断荷重_CGS"))                                   '指示線切断荷重（CGS単位）（N/mm2）
                _ShijiSetsudanKajyuu_SI = Convert.ToDecimal(_drShijisen("切断荷重_SI"))                                    '指示線切断荷重（SI単位）（N）
                ' _Tani picks the unit system of the entered elasticity: True takes the input as
                ' SI and derives CGS, False takes it as CGS and derives SI. Every user-entered
                ' tension below follows the same pattern.
                If _Tani Then
                    _ShijiDanseikeisuu_SI = Convert.ToDecimal(idata.TTS02_ShijisenDanseikeisuu)
                    _ShijiDanseiKeisuu_CGS = Sys.ConvertSn.TaniTrans(_ShijiDanseikeisuu_SI, Sys.ConvertSn.TaniTrans_Type.Young) '指示線弾性係数（CGS単位）（Kg/cm2）
                Else
                    ' In the CGS branch the entered figure is scaled by 1000 before it is stored,
                    ' so an input of 1.6 becomes 1600; the SI branch above stores the input
                    ' unscaled.
                    _ShijiDanseiKeisuu_CGS = Convert.ToDecimal(idata.TTS02_ShijisenDanseikeisuu) * 1000                              '指示線弾性係数（CGS単位）（Kg/cm2）
                    _ShijiDanseikeisuu_SI = Sys.ConvertSn.TaniTrans(_ShijiDanseiKeisuu_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  '指示線弾性係数（SI単位）(KPa)
                End If
            Case 1
                _ShijiTaniWeight_CGS = Convert.ToDecimal(_drShijisen("重量"))                                                    '指示線単位重量（CGS単位）（kg/km=g/m）
                _ShijiTaniWeight_SI = Sys.ConvertSn.TaniTrans(_ShijiTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)        '指示線単位重量（SI単位）（N/m）
                _ShijiChokkei = Convert.ToDecimal(_drShijisen("直径"))                                                           '指示線径（mm）
                _ShijiDanmenseki = Convert.ToDecimal(_drShijisen("合計断面積"))                                                  '指示線断面積（mm2)
                _ShijiSetsudanKajyuu_CGS = Convert.ToDecimal(_drShijisen("張力_CGS"))                                            '指示線切断荷重（CGS単位）（N/mm2）
                _ShijiSetsudanKajyuu_SI = Convert.ToDecimal(_drShijisen("張力_SI"))                                              '指示線切断荷重（SI単位）（N）
                ' Unlike Case 0, which takes elasticity from the user value on idata, Case 1 reads
                ' it from the row's own 弾性係数_SI or 弾性係数_CGS column, again chosen by _Tani.
                If _Tani Then
                    _ShijiDanseikeisuu_SI = Convert.ToDecimal(_drShijisen("弾性係数_SI"))                                        '指示線弾性係数(PA)
                    _ShijiDanseiKeisuu_CGS = Sys.ConvertSn.TaniTrans(_ShijiDanseikeisuu_SI, Sys.ConvertSn.TaniTrans_Type.Young)     '指示線弾性係数(kg/cm2)
                Else
                    _ShijiDanseiKeisuu_CGS = Convert.ToDecimal(_drShijisen("弾性係数_CGS"))                                      '指示線弾性係数（CGS単位）（Kg/cm2）
                    _ShijiDanseikeisuu_SI = Sys.ConvertSn.TaniTrans(_ShijiDanseiKeisuu_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  '指示線弾性係数（SI単位）(KPa)
                End If
        End Select
        ' Set outside the Select, so the increase rate is refreshed even when _ShijisenType
        ' matched no Case; it is stored as entered, with no unit conversion.
        _ShijiTensionZoukaritsu = Convert.ToDecimal(idata.TTS02_ShijisenTensionZoukaritsu)

        '２．吊り金具データ取得
        '２－１．付属線（Ｈケーブル）関係データ取得
        _HuzokuType = idata.TTS02_HuzokusenRDN
        ' The Huzoku row follows the same two column layouts as the Shijisen row, selected by
        ' _HuzokuType.
        _drHuzoku = idata.TTS02_HuzokusenDr
        Select Case _HuzokuType
            Case 0
                _HuzokuTaniWeight_CGS = Convert.ToDecimal(_drHuzoku("単位重量"))                                                 '付属線単位重量（CGS単位）（kg/km=g/m）
                _HuzokuTaniWeight_SI = Sys.ConvertSn.TaniTrans(_HuzokuTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  '付属線単位重量（SI単位）（N/m）
                _HuzokuChokkei = Convert.ToDecimal(_drHuzoku("径"))                                                              '付属線径（mm）
                _HuzokuDanmenseki = Convert.ToDecimal(_drHuzoku("計算断面積"))                                                       '付属線断面積（mm2)
                _HuzokuSetsudanKajyuu_CGS = Convert.ToDecimal(_drHuzoku("切断荷重_CGS"))                                            '付属線切断荷重（CGS単位）（N/mm2）
                _HuzokuSetsudanKajyuu_SI = Convert.ToDecimal(_drHuzoku("切断荷重_SI"))                                             '付属線切断荷重（SI単位）（N）
            Case 1
                _HuzokuTaniWeight_CGS = Convert.ToDecimal(_drHuzoku("重量"))                                                     '付属線単位重量（CGS単位）（kg/km=g/m）
                _HuzokuTaniWeight_SI = Sys.ConvertSn.TaniTrans(_HuzokuTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  '付属線単位重量（SI単位）（N/m）
                _HuzokuChokkei = Convert.ToDecimal(_drHuzoku("直径"))                                                            '付属線径（mm）
                _HuzokuDanmenseki = Convert.ToDecimal(_drHuzoku("合計断面積"))                                                       '付属線断面積（mm2)
                _HuzokuSetsudanKajyuu_CGS = Convert.ToDecimal(_drHuzoku("張力_CGS"))                                             '付属線切断荷重（CGS単位）（N/mm2）
                _HuzokuSetsudanKajyuu_SI = Convert.ToDecimal(_drHuzoku("張力_SI"))                                               '付属線切断荷重（SI単位）（N）
            ' Type 2 carries no row data, so none of the Huzoku weight, diameter, area or
            ' break-load fields are assigned and they keep their earlier values.
            Case 2
                '-----入力データは空白であるため、データは設定できない-----
        End Select

        '２－２．付属線の初期張力（Neあるいはdan）関係データ取得
        If _HuzokuType <> 2 Then
            ' The enclosing type check means a type 2 Huzoku also leaves its initial tension and
            ' increase rate untouched; for types 0 and 1 the _Tani rule decides which unit is read
            ' and which is derived.
            If _Tani Then
                _HuzokuIniTension_SI = Convert.ToDecimal(idata.TTS02_HuzokusenIniTension)                                    '付属線の初期張力(N)
                _HuzokuIniTension_CGS = Sys.ConvertSn.TaniTrans(_HuzokuIniTension_SI, Sys.ConvertSn.TaniTrans_Type.Young)    '付属線の初期張力(kg)
            Else
                _HuzokuIniTension_CGS = Convert.ToDecimal(idata.TTS02_HuzokusenIniTension)                                         '付属線の初期張力(kg)
                _HuzokuIniTension_SI = Sys.ConvertSn.TaniTrans(_HuzokuIniTension_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)   '付属線の初期張力(N)
            End If
            ' The increase rate is copied as entered; it has no CGS/SI pair.
            _huzokuTensionZoukaritsu = Convert.ToDecimal(idata.TTS02_HuzokusenTensionZoukaryou)                                  '付属線の増加率
        End If


        '３．連結（主として「腐食促進」でのみ使用。WR連結のパターンに利用)
        _drRenketsuWR = idata.TTS02_RenketsuRopeDr
        ' The connection row is indexed without a Nothing check, so this variant requires
        ' idata.TTS02_RenketsuRopeDr to be set. Only the type 0 column names are used, with no
        ' type switch.
        _RenketsuTaniWeight_CGS = Convert.ToDecimal(_drRenketsuWR("単位重量"))                                               'WR連結単位重量（CGS単位）（kg/km=g/m）
        _RenketsuTaniWeight_SI = Sys.ConvertSn.TaniTrans(_RenketsuTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  'WR連結単位重量（SI単位）（N/m）
        _RenketsuChokkei = Convert.ToDecimal(_drRenketsuWR("径"))                                                            'WR連結径（mm）
        _RenketsuDanmenseki = Convert.ToDecimal(_drRenketsuWR("計算断面積"))                                                     'WR連結断面積（mm2)
        _RenketsuSetsudanKajyuu_CGS = Convert.ToDecimal(_drRenketsuWR("切断荷重_CGS"))                                          'WR連結切断荷重（CGS単位）（N/mm2）
        _RenketsuSetsudanKajyuu_SI = Convert.ToDecimal(_drRenketsuWR("切断荷重_SI"))                                            'WR連結切断荷重（SI単位）（N）
        ' The connection rope's initial tension follows the _Tani rule. This variant is the only
        ' one of the two that reads it and its increase rate.
        If _Tani Then
            _RenketsuWRIniTension_SI = Convert.ToDecimal(idata.TTS02_RenketsuRopeIniTension)                                '連結に使うWRの初期張力(N)
            _RenketsuWRIniTension_CGS = Sys.ConvertSn.TaniTrans(_RenketsuWRIniTension_SI, Sys.ConvertSn.TaniTrans_Type.Young)   '連結に使うWRの初期張力(kg)
        Else
            _RenketsuWRIniTension_CGS = Convert.ToDecimal(idata.TTS02_RenketsuRopeIniTension)                                    '連結に使うWRの初期張力(kg)
            _RenketsuWRIniTension_SI = Sys.ConvertSn.TaniTrans(_RenketsuWRIniTension_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko) '連結に使うWRの初期張力(N)
        End If
        _RenketsuWRTensionZoukaritsu = Convert.ToDecimal(idata.TTS02_RenketsuRopeTensionZoukaritsu)                          '連結に使うWRの初期張力の増加率()


        'Ｆ・Ｅ用データ取得（「氷雪減」と「腐食促進」に利用）
        _FE_Weight_CGS = Convert.ToInt32(idata.TTS03_SentanWeight)                                                         '電線単位重量（光または腐食電線）（CGS単位）（kg/km=g/m）
        ' _FE_Weight_CGS is filled through Convert.ToInt32. A numeric input with a fraction is
        ' rounded to the nearest integer (ties go to even, so 12.5 gives 12) before the SI value
        ' is derived, while a string input with a fraction throws instead.
        _FE_Weight_SI = Sys.ConvertSn.TaniTrans(_FE_Weight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)   '電線単位重量（光または腐食電線）（SI単位）（N/m）
        ' The second FE weight goes through the same integer conversion and the same CGS-to-SI
        ' derivation as the first.
        _FE_WeightOther_CGS = Convert.ToInt32(idata.TTS03_SentanWeightOther)                                  '電線単位重量（光または腐食電線）（CGS単位）（kg/km=g/m）
        _FE_WeightOther_SI = Sys.ConvertSn.TaniTrans(_FE_WeightOther_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)   '電線単位重量（光または腐食電線）（SI単位）（N/m）
        ' The Tsurikin weight is entered in CGS regardless of _Tani, and its SI value is always
        ' derived.
        _TsurikinWeight_CGS = Convert.ToDecimal(idata.TTS03_TsurikinWeight)                                             '吊下金具等の質量（CGS単位）（kg)
        _TsurikinWeight_SI = Sys.ConvertSn.TaniTrans(_TsurikinWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)        '吊下金具等の質量（SI単位）（N)
        ' The Tsurikin area and spacing are stored as entered, without conversion, because one
        ' value serves both unit systems.
        _TsurikinDanmenseki = Convert.ToDecimal(idata.TTS03_TsurikinDanmenseki)                                   '吊下金具等の受風面積（CGS単位）（m2)(SI単位も/m2))
        _TsurikinSpace = Convert.ToDecimal(idata.TTS03_TsurikinSpace)                                         '吊下金具等の受風面積（m*m)
        ' The Shijiki weight, like the Tsurikin weight, is always taken in CGS and converted to
        ' SI, independent of _Tani.
        _ShijikiWeight_CGS = Convert.ToDecimal(idata.TTS03_ShijikiWeight)                                         '指示棒の質量（CGS単位）（kg/本)
        _ShijikiWeight_SI = Sys.ConvertSn.TaniTrans(_ShijikiWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)        '指示棒の質量（SI単位）（N/本)
        ' The maximum indication-point tension is user-entered, so _Tani decides which unit is
        ' read and which is derived.
        If _Tani Then
            _MaxShijiTension_SI = Convert.ToDecimal(idata.TTS03_MaxShijiPointTension)                                    '最高指示点における張力の合計（SI単位）（N)
            _MaxShijiTension_CGS = Sys.ConvertSn.TaniTrans(_MaxShijiTension_SI, Sys.ConvertSn.TaniTrans_Type.Young)      '最高指示点における張力の合計（CGS単位）（kg)
        Else
            _MaxShijiTension_CGS = Convert.ToDecimal(idata.TTS03_MaxShijiPointTension)                                      '最高指示点における張力の合計（CGS単位）（kg)
            _MaxShijiTension_SI = Sys.ConvertSn.TaniTrans(_MaxShijiTension_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)    '最高指示点における張力の合計（SI単位）（N)
        End If
        ' Convert.ToInt32 applies the same rounding here, so a fractional wind speed becomes a
        ' whole number.
        _SGWind = Convert.ToInt32(idata.TTS03_SGKentouWind)                                           '審議計算検討風速（５点あり。m/s）
        ' The direction value is copied as it stands, with no conversion.
        _Houkou = idata.TTS03_TenkaiHoukou                                                   '展開の方向

        ' Returns True on every path; a missing column, a DBNull cell or an unparsable entry
        ' surfaces as an exception from the row lookup or Convert, never as False.
        Return True
    End Function

    '-----------------------------------------------------------------------------
    '--- 入力データ取得サブ（援查）--------------------------------------------
    Private Function InputDataGetSubEN( _
                    ByVal idata As ClsDataRenzoku _
                    ) As Boolean

        '援査部片張りの場合　－－＞
        '１．指示線関係データ取得
        _ShijisenType = idata.ENS02_ShijisenRD
        ' Loads the Shijisen the same way as the TT variant but from the ENS02 properties. Because
        ' both methods write the same fields, whichever ran last defines their values.
        _drShijisen = idata.ENS02_ShijisenDr
        ' As in the TT variant, a code other than 0 or 1 skips every assignment and leaves the
        ' Shiji fields unchanged.
        Select Case _ShijisenType
            Case 0  '設計用小数
                _ShijiTaniWeight_CGS = Convert.ToDecimal(_drShijisen("単位重量"))                                            '指示線単位重量（CGS単位）（kg/km=g/m）
                _ShijiTaniWeight_SI = Sys.ConvertSn.TaniTrans(_ShijiTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)    '指示線単位重量（SI単位）（N/m）
                _ShijiChokkei = Convert.ToDecimal(_drShijisen("径"))                                                     '指示線径（mm）
                _ShijiDanmenseki = Convert.ToDecimal(_drShijisen("計算断面積"))                                              '指示線断面積（mm2)
                _ShijiSetsudanKajyuu_CGS = Convert.ToDecimal(_drShijisen("切断荷重_CGS"))                                   '指示線切断荷重（CGS単位）（N/mm2）
                _ShijiSetsudanKajyuu_SI = Convert.ToDecimal(_drShijisen("切断荷重_SI"))                                    '指示線切断荷重（SI単位）（N）
                If _Tani Then
                    _ShijiDanseikeisuu_SI = Convert.ToDecimal(idata.ENS02_ShijisenDanseikeisuu)
                    _ShijiDanseiKeisuu_CGS = Sys.ConvertSn.TaniTrans(_ShijiDanseikeisuu_SI, Sys.ConvertSn.TaniTrans_Type.Young) '指示線弾性係数（CGS単位）（Kg/cm2）
                Else
                    ' Same scaling as the TT variant: an entered 1.6 in CGS mode is stored as
                    ' 1600.
                    _ShijiDanseiKeisuu_CGS = Convert.ToDecimal(idata.ENS02_ShijisenDanseikeisuu) * 1000                              '指示線弾性係数（CGS単位）（Kg/cm2）
                    _ShijiDanseikeisuu_SI = Sys.ConvertSn.TaniTrans(_ShijiDanseiKeisuu_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  '指示線弾性係数（SI単位）(KPa)
                End If
            Case 1
                _ShijiTaniWeight_CGS = Convert.ToDecimal(_drShijisen("重量"))                                                    '指示線単位重量（CGS単位）（kg/km=g/m）
                _ShijiTaniWeight_SI = Sys.ConvertSn.TaniTrans(_ShijiTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)        '指示線単位重量（SI単位）（N/m）
                _ShijiChokkei = Convert.ToDecimal(_drShijisen("直径"))                                                           '指示線径（mm）
                _ShijiDanmenseki = Convert.ToDecimal(_drShijisen("合計断面積"))                                                  '指示線断面積（mm2)
                _ShijiSetsudanKajyuu_CGS = Convert.ToDecimal(_drShijisen("張力_CGS"))                                            '指示線切断荷重（CGS単位）（N/mm2）
                _ShijiSetsudanKajyuu_SI = Convert.ToDecimal(_drShijisen("張力_SI"))                                              '指示線切断荷重（SI単位）（N）
                ' Case 1 again takes elasticity from the row's own 弾性係数 columns instead of from
                ' idata.
                If _Tani Then
                    _ShijiDanseikeisuu_SI = Convert.ToDecimal(_drShijisen("弾性係数_SI"))                                        '指示線弾性係数(PA)
                    _ShijiDanseiKeisuu_CGS = Sys.ConvertSn.TaniTrans(_ShijiDanseikeisuu_SI, Sys.ConvertSn.TaniTrans_Type.Young)     '指示線弾性係数(kg/cm2)
                Else
                    _ShijiDanseiKeisuu_CGS = Convert.ToDecimal(_drShijisen("弾性係数_CGS"))                                      '指示線弾性係数（CGS単位）（Kg/cm2）
                    _ShijiDanseikeisuu_SI = Sys.ConvertSn.TaniTrans(_ShijiDanseiKeisuu_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  '指示線弾性係数（SI単位）(KPa)
                End If
        End Select
        ' Read outside the Select, so it is set even when no Case matched.
        _ShijiTensionZoukaritsu = Convert.ToDecimal(idata.ENS02_ShijisenTensionZoukaritsu)

        '２．吊り金具データ取得
        '２－１．付属線（Ｈケーブル）関係データ取得
        _HuzokuType = idata.ENS02_TsukesenRD
        ' The Huzoku data here comes from the ENS02 Tsukesen properties, read with the same two
        ' column layouts as in the TT variant.
        _drHuzoku = idata.ENS02_TsukesenDr
        ' There is no Case 2 here. Any code other than 0 or 1 leaves the row fields untouched, yet
        ' the guard below skips the tension only for code 2, so other unmatched codes still read
        ' tension from idata.
        Select Case _HuzokuType
            Case 0
                _HuzokuTaniWeight_CGS = Convert.ToDecimal(_drHuzoku("単位重量"))                                                 '付属線単位重量（CGS単位）（kg/km=g/m）
                _HuzokuTaniWeight_SI = Sys.ConvertSn.TaniTrans(_HuzokuTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  '付属線単位重量（SI単位）（N/m）
                _HuzokuChokkei = Convert.ToDecimal(_drHuzoku("径"))                                                              '付属線径（mm）
                _HuzokuDanmenseki = Convert.ToDecimal(_drHuzoku("計算断面積"))                                                       '付属線断面積（mm2)
                _HuzokuSetsudanKajyuu_CGS = Convert.ToDecimal(_drHuzoku("切断荷重_CGS"))                                            '付属線切断荷重（CGS単位）（N/mm2）
                _HuzokuSetsudanKajyuu_SI = Convert.ToDecimal(_drHuzoku("切断荷重_SI"))                                             '付属線切断荷重（SI単位）（N）
            Case 1
                _HuzokuTaniWeight_CGS = Convert.ToDecimal(_drHuzoku("重量"))                                                     '付属線単位重量（CGS単位）（kg/km=g/m）
                _HuzokuTaniWeight_SI = Sys.ConvertSn.TaniTrans(_HuzokuTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  '付属線単位重量（SI単位）（N/m）
                _HuzokuChokkei = Convert.ToDecimal(_drHuzoku("直径"))                                                            '付属線径（mm）
                _HuzokuDanmenseki = Convert.ToDecimal(_drHuzoku("合計断面積"))                                                       '付属線断面積（mm2)
                _HuzokuSetsudanKajyuu_CGS = Convert.ToDecimal(_drHuzoku("張力_CGS"))                                             '付属線切断荷重（CGS単位）（N/mm2）
                _HuzokuSetsudanKajyuu_SI = Convert.ToDecimal(_drHuzoku("張力_SI"))                                               '付属線切断荷重（SI単位）（N）
        End Select

        '２－２．付属線の初期張力（Neあるいはdan）関係データ取得
        If _HuzokuType <> 2 Then
            ' Same _Tani rule as the TT variant for the Huzoku initial tension.
            If _Tani Then
                _HuzokuIniTension_SI = Convert.ToDecimal(idata.ENS02_TsukesenIniTension)                                    '付属線の初期張力(N)
                _HuzokuIniTension_CGS = Sys.ConvertSn.TaniTrans(_HuzokuIniTension_SI, Sys.ConvertSn.TaniTrans_Type.Young)    '付属線の初期張力(kg)
            Else
                _HuzokuIniTension_CGS = Convert.ToDecimal(idata.ENS02_TsukesenIniTension)                                         '付属線の初期張力(kg)
                _HuzokuIniTension_SI = Sys.ConvertSn.TaniTrans(_HuzokuIniTension_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)   '付属線の初期張力(N)
            End If
            _huzokuTensionZoukaritsu = Convert.ToDecimal(idata.ENS02_TsukesenTensionZoukaryou)                                  '付属線の増加率
        End If


        '３．連結（主として「腐食促進」でのみ使用。WR連結のパターンに利用)
        _RenketsuType = idata.ENS02_RenketsuRopeRN
        ' _RenketsuType is stored but not used to select columns; the type 0 column names are read
        ' whenever a row is present.
        _drRenketsuWR = idata.ENS02_RenketsuRopeDr
        ' When the connection row is Nothing, every Renketsu field keeps its earlier value. This
        ' variant never reads the connection rope's initial tension or increase rate, so those
        ' fields also keep whatever the TT variant or the defaults left.
        If Not _drRenketsuWR Is Nothing Then
            _RenketsuTaniWeight_CGS = Convert.ToDecimal(_drRenketsuWR("単位重量"))                                               'WR連結単位重量（CGS単位）（kg/km=g/m）
            _RenketsuTaniWeight_SI = Sys.ConvertSn.TaniTrans(_RenketsuTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)  'WR連結単位重量（SI単位）（N/m）
            _RenketsuChokkei = Convert.ToDecimal(_drRenketsuWR("径"))                                                            'WR連結径（mm）
            _RenketsuDanmenseki = Convert.ToDecimal(_drRenketsuWR("計算断面積"))                                                     'WR連結断面積（mm2)
            _RenketsuSetsudanKajyuu_CGS = Convert.ToDecimal(_drRenketsuWR("切断荷重_CGS"))                                          'WR連結切断荷重（CGS単位）（N/mm2）
            _RenketsuSetsudanKajyuu_SI = Convert.ToDecimal(_drRenketsuWR("切断荷重_SI"))                                            'WR連結切断荷重（SI単位）（N）
        End If

        '３－２．引線関係
        _HikiType = idata.ENS02_HikisenRD
        ' Only this variant loads the Hiki fields, so after a TT call they still hold the values
        ' from the last EN call.
        _drHiki = idata.ENS02_HikisenDr
        ' The Hiki row uses the same 0/1 column layouts as the other wires; any other code leaves
        ' the Hiki fields unchanged.
        Select Case _HikiType
            Case 0
                _HikiTaniWeight_CGS = Convert.ToDecimal(_drHiki("単位重量"))                                                     '引線単位重量（CGS単位）（kg/km=g/m）
                ' As with the other wires, the SI weight is derived from the CGS weight read from
                ' the row.
                _HikiTaniWeight_SI = Sys.ConvertSn.TaniTrans(_HikiTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)      '引線単位重量（SI単位）（N/m）
                _HikiChokkei = Convert.ToDecimal(_drHiki("径"))                                                                  '引線径（mm）
                _HikiDanmenseki = Convert.ToDecimal(_drHiki("計算断面積"))                                                           '引線断面積（mm2)
                _HikiSetsudanKajyuu_CGS = Convert.ToDecimal(_drHiki("切断荷重_CGS"))                                                '引線切断荷重（CGS単位）（N/mm2）
                _HikiSetsudanKajyuu_SI = Convert.ToDecimal(_drHiki("切断荷重_SI"))                                                 '引線切断荷重（SI単位）（N）
            Case 1
                _HikiTaniWeight_CGS = Convert.ToDecimal(_drHiki("重量"))                                                         '引線単位重量（CGS単位）（kg/km=g/m）
                _HikiTaniWeight_SI = Sys.ConvertSn.TaniTrans(_HikiTaniWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)      '引線単位重量（SI単位）（N/m）
                _HikiChokkei = Convert.ToDecimal(_drHiki("直径"))                                                                '引線径（mm）
                _HikiDanmenseki = Convert.ToDecimal(_drHiki("合計断面積"))                                                           '引線断面積（mm2)
                _HikiSetsudanKajyuu_CGS = Convert.ToDecimal(_drHiki("張力_CGS"))                                                 '引線切断荷重（CGS単位）（N/mm2）
                _HikiSetsudanKajyuu_SI = Convert.ToDecimal(_drHiki("張力_SI"))                                                   '引線切断荷重（SI単位）（N）
        End Select

        'Ｆ・Ｅ用データ取得（「氷雪減」と「腐食促進」に利用）
        _FE_Weight_CGS = Convert.ToInt32(idata.ENS03_SentanWeight)                                                         '電線単位重量（光または腐食電線）（CGS単位）（kg/km=g/m）
        ' The FE weights are rounded to integers through Convert.ToInt32 before conversion,
        ' exactly as in the TT variant.
        _FE_Weight_SI = Sys.ConvertSn.TaniTrans(_FE_Weight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)   '電線単位重量（光または腐食電線）（SI単位）（N/m）
        _FE_WeightOther_CGS = Convert.ToInt32(idata.ENS03_SentanWeightOther)                                  '電線単位重量（光または腐食電線）（CGS単位）（kg/km=g/m）
        _FE_WeightOther_SI = Sys.ConvertSn.TaniTrans(_FE_WeightOther_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)   '電線単位重量（光または腐食電線）（SI単位）（N/m）
        _TsurikinWeight_CGS = Convert.ToDecimal(idata.ENS03_TsurikinWeight)                                             '吊下金具等の質量（CGS単位）（kg)
        ' The Tsurikin weight is taken in CGS regardless of _Tani and converted to SI.
        _TsurikinWeight_SI = Sys.ConvertSn.TaniTrans(_TsurikinWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)        '吊下金具等の質量（SI単位）（N)
        ' The Tsurikin area and spacing are stored unconverted for use in both unit systems.
        _TsurikinDanmenseki = Convert.ToDecimal(idata.ENS03_TsurikinDanmenseki)                                     '吊下金具等の受風面積（CGS単位）（m2)(SI単位も/m2)
        _TsurikinSpace = Convert.ToDecimal(idata.ENS03_TsurikinSpace)                                           '吊下金具等の受風面積（m*m)
        _ShijikiWeight_CGS = Convert.ToDecimal(idata.ENS03_ShijikiWeight)                                           '指示棒の質量（CGS単位）（kg/本)
        ' The Shijiki weight per piece is converted from CGS to SI, independent of _Tani.
        _ShijikiWeight_SI = Sys.ConvertSn.TaniTrans(_ShijikiWeight_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)        '指示棒の質量（SI単位）（N/本)
        ' The maximum indication-point tension is read in the unit chosen by _Tani, and the other
        ' unit is derived.
        If _Tani Then
            _MaxShijiTension_SI = Convert.ToDecimal(idata.ENS03_MaxShijiPointTension)                                    '最高指示点における張力の合計（SI単位）（N)
            _MaxShijiTension_CGS = Sys.ConvertSn.TaniTrans(_MaxShijiTension_SI, Sys.ConvertSn.TaniTrans_Type.Young)      '最高指示点における張力の合計（CGS単位）（kg)
        Else
            _MaxShijiTension_CGS = Convert.ToDecimal(idata.ENS03_MaxShijiPointTension)                                      '最高指示点における張力の合計（CGS単位）（kg)
            _MaxShijiTension_SI = Sys.ConvertSn.TaniTrans(_MaxShijiTension_CGS, Sys.ConvertSn.TaniTrans_Type.WeightYoko)    '最高指示点における張力の合計（SI単位）（N)
        End If
        ' A fractional wind speed is rounded to an integer by Convert.ToInt32.
        _SGWind = Convert.ToInt32(idata.ENS03_SGKentouWind)                                           '審議計算検討風速（５点あり。m/s）
        ' _Houkou is taken from EnsenHoukou here, whereas the TT variant takes it from
        ' TenkaiHoukou, so the same field holds a different input depending on which method ran
        ' last.
        _Houkou = idata.ENS03_EnsenHoukou                                              '展開の方向

        ' Always returns True; input errors surface only as exceptions.
        Return True
    End Function

End Class
