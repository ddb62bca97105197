' Computes initial load values and then sag and tension for a support line that is either a wire
' rope or a power line, in the SI and CGS unit systems side by side. CalcSyoki stores a
' ClsDataTandoku and has InputDataGetMain copy and unit-convert its values into private fields.
' CalcSyokiSub then builds a two-row result table, with row 0 holding SI values and row 1 CGS
' values. CalcChidoTension must follow a successful CalcSyoki, because it reads back that table
' and the same fields and, with a given span, fills a second two-row table by solving a cubic per
' load state in CalcTheThirdExpression. Each result is kept twice, as raw values and as a copy
' rewritten as fixed-decimal strings for display, and exceptions inside the calculation subs
' become a False return.
Imports Gslsn08.Sys
Imports PLCMessage

Public Class ClsCalcT
	Implements IDisposable

	'初期計算結果
	Private _dtInitialCalcResult As DataTable
	''' <summary>
	''' Both tables have two rows, 0 for SI and 1 for CGS; the View copy holds the same cells
	''' rewritten as fixed-decimal strings, and the non-View table is the one CalcChidoTensionSub_SI
	''' and _CGS parse back into numbers.
	''' </summary>
	Private _dtInitialCalcResultView As DataTable
	''' <summary>
	''' Default indexer: view True returns the display copy and False the raw copy. Both stay
	''' Nothing until CalcSyokiSub reaches its copy step, and a later run replaces them only at that
	''' step.
	''' </summary>
	Default Public ReadOnly Property DtInitialCalcData(ByVal view As Boolean) As DataTable
		Get
			If (view = True) Then
				Return _dtInitialCalcResultView
			Else
				Return _dtInitialCalcResult
			End If
		End Get
	End Property

	'---- 弛度張力計算結果 -------------
	Private _dtChidoTensionCalcResult As DataTable
	Private _dtChidoTensionCalcResultView As DataTable
	''' <summary>
	''' Same raw/display split as DtInitialCalcData, filled by CalcChidoTensionSub, with row 0 SI
	''' and row 1 CGS.
	''' </summary>
	Public ReadOnly Property DtChidoTensionCalcData(ByVal view As Boolean) As DataTable
		Get
			If (view = True) Then
				Return _dtChidoTensionCalcResultView
			Else
				Return _dtChidoTensionCalcResult
			End If
		End Get
	End Property


	'---- クラスデータの入力 ----------------------
	Private _IstMainInputData As ClsDataTandoku
	''' <summary>
	''' True marks SI input for the values that arrive in one unit only: the wire rope modulus and
	''' the two tension inputs. All other weights are always read as CGS and converted to SI.
	''' </summary>
	Private _Tani As Boolean

	''' <summary>
	''' Row of the selected line, taken from Shijisen_WR or Shijisen_PL; its columns are read by
	''' name, so those names must exist in the row.
	''' </summary>
	Private _drShijisen As DataRow

	'初期計算結果
	Private _WR_Kei As Decimal
	''' <summary>
	''' Fields with _SI and _CGS suffixes come in pairs holding the same quantity in each unit
	''' system; each calculation row picks one member of a pair.
	''' </summary>
	Private _WR_DanseiKeisuu_SI As Decimal
	Private _WR_DanseiKeisuu_CGS As Decimal
	Private _WR_Sosenkei As Decimal
	Private _WR_Danmenseki As Decimal
	Private _WR_SetsudanKajyuu_SI As Decimal
	Private _WR_SetsudanKajyuu_CGS As Decimal
	Private _WR_TaniWeight_SI As Decimal
	Private _WR_TaniWeight_CGS As Decimal
	Private _PL_Size As Decimal
	Private _PL_DanseiKeisuu_SI As Decimal
	Private _PL_DanseiKeisuu_CGS As Decimal
	Private _PL_SenBoutyouKeisuu As Decimal
	Private _PL_GoukeiDanmenseki As Decimal
	Private _PL_Chokkei As Decimal
	Private _PL_TaniWeight_SI As Decimal
	Private _PL_TaniWeight_CGS As Decimal
	Private _PL_Tension_SI As Decimal
	Private _PL_Tension_CGS As Decimal
	Private _ShijisenKyoyouAnzenritsu As Decimal
	''' <summary>
	''' SG_ fields feed the working-state loads w4, w5 and w7, the factor qk and the sub-dip ds.
	''' </summary>
	Private _SG_TsurikinWeight_SI As Decimal
	Private _SG_TsurikinWeight_CGS As Decimal
	Private _SG_TsurikinDanmenseki As Decimal
	Private _SG_AvrTsurikinSpace As Decimal
	Private _SG_MinEnsenTension_SI As Decimal
	Private _SG_MinEnsenTension_CGS As Decimal
	Private _SG_Wind As Integer
	Private _SG_WidthRenketsuRopeTaniWeight_SI As Decimal
	Private _SG_WidthRenketsuRopeTaniWeight_CGS As Decimal
	Private _SG_WidthRenketsuRopeChokkei As Decimal
	Private _SG_HeightRenketsuRopeTaniWeight_SI As Decimal
	Private _SG_HeightRenketsuRopeTaniWeight_CGS As Decimal
	Private _SG_HeightRenketsuRopeRealLength As Decimal
	Private _SG_SaikaPlWrTaniWeight_SI As Decimal
	Private _SG_SaikaPlWrTaniWeight_CGS As Decimal
	Private _SG_SaikaPlWrChokkei As Decimal

	''' <summary>
	''' MSK_ fields feed the maximum-load values w2, w3 and qs, and through the max tension also f1,
	''' sf' and Dmax.
	''' </summary>
	Private _MSK_MaxSouteiTension_SI As Decimal
	Private _MSK_MaxSouteiTension_CGS As Decimal
	Private _MSK_Wind As Integer
	Private _MSK_TsurikinWeight_SI As Decimal
	Private _MSK_TsurikinWeight_CGS As Decimal
	Private _MSK_TsurikinDanmenseki As Decimal
	Private _MSK_AvrTsurikinSpace As Decimal
	Private _MSK_WidthRenketsuRopeTaniWeight_SI As Decimal
	Private _MSK_WidthRenketsuRopeTaniWeight_CGS As Decimal
	Private _MSK_WidthRenketsuRopeChokkei As Decimal
	Private _MSK_HeigthRenketsuTaniWeight_SI As Decimal
	Private _MSK_HeigthRenketsuTaniWeight_CGS As Decimal
	Private _MSK_HeightRenketsuRealLength As Decimal
	Private _MSK_SaikaPlWrTaniWeight_SI As Decimal
	Private _MSK_SaikaPlWrTaniWeight_CGS As Decimal
	Private _MSK_SaikaPlWrChokkei As Decimal

	''' <summary>
	''' Span set by CalcChidoTension and squared in every sag formula and cubic coefficient of both
	''' unit rows.
	''' </summary>
	Private _ChidoTSpan As Integer

	'---- ここまで -----------------------------

	Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

	''' <summary>
	''' Sets nothing; all state comes from CalcSyoki and CalcChidoTension.
	''' </summary>
	Public Sub New()

	End Sub

	''' <summary>
	''' Loads all inputs from _IstMainInputData into the fields. After calling the matching
	''' Share.MSG_ routine, it returns False when the selected line's cross-section or unit weight
	''' is zero, since later steps divide by both. Only the branch matching Shijisen is filled,
	''' while the SG_ and MSK_ fields are read in every case. Values pass through CDec and CInt, so
	''' an unconvertible value throws here, outside the Try in CalcSyoki.
	''' </summary>
	Private Function InputDataGetMain() As Boolean
		Dim ret As Boolean = True
		'メイン
		'指示線データ
		_Tani = _IstMainInputData.KentouTani

		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				_drShijisen = _IstMainInputData.Shijisen_WR
				_WR_Kei = CDec(_drShijisen("径"))
				'20160420
				If (_Tani = True) Then '単位系SI
					' SI input is stored as given, and the CGS member is derived through TaniTrans
					' KNTokgf.
					_WR_DanseiKeisuu_SI = CDec(_IstMainInputData.Shijisen_WRDanseiKeisuu)
					_WR_DanseiKeisuu_CGS = ConvertSn.TaniTrans(_WR_DanseiKeisuu_SI, ConvertSn.TaniTrans_Type.KNTokgf)
				Else
					' Non-SI input is scaled by 1000 before being stored as CGS, so 2.1 becomes
					' 2100. The SI member is then derived from that scaled value.
					_WR_DanseiKeisuu_CGS = CDec(CDec(_IstMainInputData.Shijisen_WRDanseiKeisuu) * 1000.0)
					_WR_DanseiKeisuu_SI = ConvertSn.TaniTrans(_WR_DanseiKeisuu_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
				End If

				_WR_Sosenkei = CDec(_drShijisen("上層素線径"))
				_WR_Danmenseki = CDec(_drShijisen("計算断面積"))
				' Cross-section divides δ and f1 and multiplies the cubic's stresses into T and
				' T', so a zero stops the run here.
				If _WR_Danmenseki = 0 Then
					Share.MSG_WireRopeDanmensekiIsZero()
					Return False
				End If
				_WR_SetsudanKajyuu_CGS = CDec(_drShijisen("切断荷重_CGS"))
				_WR_SetsudanKajyuu_SI = CDec(_drShijisen("切断荷重_SI"))
				_WR_TaniWeight_CGS = CDec(_drShijisen("単位重量"))
				_WR_TaniWeight_SI = ConvertSn.TaniTrans(_WR_TaniWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
				' The check is on the CGS source, although the SI weight was already converted
				' above; a zero weight would divide qs, qk and δ.
				If _WR_TaniWeight_CGS = 0 Then
					Share.MSG_WireRopeTaniWeightIsZero()
					Return False
				End If

			Case ClsCH.ShijisenType.PowerLine 'アルミ
				_drShijisen = _IstMainInputData.Shijisen_PL
				_PL_Size = CDec(_drShijisen("サイズ"))
				' Power line rows carry both SI and CGS modulus and tension, so, unlike the wire
				' rope branch, nothing here depends on _Tani.
				_PL_DanseiKeisuu_SI = CDec(_drShijisen("弾性係数_SI"))
				_PL_DanseiKeisuu_CGS = CDec(_drShijisen("弾性係数_CGS"))
				_PL_SenBoutyouKeisuu = CDec(_drShijisen("線膨張係数"))
				_PL_GoukeiDanmenseki = CDec(_drShijisen("合計断面積"))
				If _PL_GoukeiDanmenseki = 0 Then
					Share.MSG_PowerLineDanmensekiIsZero()
					Return False
				End If
				_PL_Chokkei = CDec(_drShijisen("直径"))
				_PL_TaniWeight_CGS = CDec(_drShijisen("重量"))
				_PL_TaniWeight_SI = ConvertSn.TaniTrans(_PL_TaniWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
				If _PL_TaniWeight_CGS = 0 Then
					Share.MSG_PowerLineTaniWeightIsZero()
					Return False
				End If
				_PL_Tension_SI = CDec(_drShijisen("張力_SI"))
				_PL_Tension_CGS = CDec(_drShijisen("張力_CGS"))
		End Select
		'支持線データ
		_SG_TsurikinWeight_CGS = CDec(_IstMainInputData.SG_TsurikinWeight)
		' Spacing, areas, diameters and weights are read the same way whatever _Tani is; only the
		' minimum tension below follows _Tani.
		_SG_TsurikinWeight_SI = ConvertSn.TaniTrans(_SG_TsurikinWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
		_SG_TsurikinDanmenseki = CDec(_IstMainInputData.SG_TsurikinDanmenseki)
		_SG_AvrTsurikinSpace = CDec(_IstMainInputData.SG_AvrTsurikinSpace)
		If _Tani = True Then '単位系SI
			_SG_MinEnsenTension_SI = CDec(_IstMainInputData.SG_MinEnsenTension)
			_SG_MinEnsenTension_CGS = CDec(ConvertSn.TaniTrans(_SG_MinEnsenTension_SI, ConvertSn.TaniTrans_Type.KNTokgf))
		Else
			_SG_MinEnsenTension_CGS = CDec(_IstMainInputData.SG_MinEnsenTension)
			_SG_MinEnsenTension_SI = CDec(ConvertSn.TaniTrans(_SG_MinEnsenTension_CGS, ConvertSn.TaniTrans_Type.kgfToKN))
		End If
		' CInt makes the wind an Integer; it is squared later in f_sak.
		_SG_Wind = CInt(_IstMainInputData.SG_Wind)
		_SG_WidthRenketsuRopeTaniWeight_CGS = CDec(_IstMainInputData.SG_WidthRenketsuRopeTaniWeight)
		_SG_WidthRenketsuRopeTaniWeight_SI = ConvertSn.TaniTrans(_SG_WidthRenketsuRopeTaniWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
		_SG_WidthRenketsuRopeChokkei = CDec(_IstMainInputData.SG_WidthRenketsuRopeChokkei)
		_SG_HeightRenketsuRopeTaniWeight_CGS = CDec(_IstMainInputData.SG_HeightRenketsuRopeTaniWeight)
		_SG_HeightRenketsuRopeTaniWeight_SI = ConvertSn.TaniTrans(_SG_HeightRenketsuRopeTaniWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
		_SG_HeightRenketsuRopeRealLength = CDec(_IstMainInputData.SG_HeightRenketsuRopeRealLength)
		_SG_SaikaPlWrTaniWeight_CGS = CDec(_IstMainInputData.SG_SaikaPLWRTaniWeight)
		_SG_SaikaPlWrTaniWeight_SI = ConvertSn.TaniTrans(_SG_SaikaPlWrTaniWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
		_SG_SaikaPlWrChokkei = CDec(_IstMainInputData.SG_SaikaPLWRChokkei)

		'最大荷重データ
		If _Tani = True Then '単位系SI
			' A zero max tension passes here, but the Decimal division for sf' in CalcSyokiSub
			' then throws, and CalcSyoki returns False.
			_MSK_MaxSouteiTension_SI = CDec(_IstMainInputData.MSK_MaxSouteiTension)
			_MSK_MaxSouteiTension_CGS = CDec(ConvertSn.TaniTrans(_MSK_MaxSouteiTension_SI, ConvertSn.TaniTrans_Type.KNTokgf))
		Else
			_MSK_MaxSouteiTension_CGS = CDec(_IstMainInputData.MSK_MaxSouteiTension)
			_MSK_MaxSouteiTension_SI = CDec(ConvertSn.TaniTrans(_MSK_MaxSouteiTension_CGS, ConvertSn.TaniTrans_Type.kgfToKN))
		End If
		_MSK_Wind = CInt(_IstMainInputData.MSK_Wind)
		_MSK_TsurikinWeight_CGS = CDec(_IstMainInputData.MSK_TsurikinWeight)
		_MSK_TsurikinWeight_SI = ConvertSn.TaniTrans(_MSK_TsurikinWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
		_MSK_TsurikinDanmenseki = CDec(_IstMainInputData.MSK_TsurikinDanmenseki)
		_MSK_AvrTsurikinSpace = CDec(_IstMainInputData.MSK_AvrTsurikinSpace)
		_MSK_WidthRenketsuRopeTaniWeight_CGS = CDec(_IstMainInputData.MSK_WidthRenketsuRopeTaniWeight)
		_MSK_WidthRenketsuRopeTaniWeight_SI = ConvertSn.TaniTrans(_MSK_WidthRenketsuRopeTaniWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
		_MSK_WidthRenketsuRopeChokkei = CDec(_IstMainInputData.MSK_WidthRenketsuRopeChokkei)
		_MSK_HeigthRenketsuTaniWeight_CGS = CDec(_IstMainInputData.MSK_HeightRenketsuRopeTaniWeight)
		_MSK_HeigthRenketsuTaniWeight_SI = ConvertSn.TaniTrans(_MSK_HeigthRenketsuTaniWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
		_MSK_HeightRenketsuRealLength = CDec(_IstMainInputData.MSK_HeightRenketsuRopeRealLength)
		_MSK_SaikaPlWrTaniWeight_CGS = CDec(_IstMainInputData.MSK_SaikaPLWRTaniWeight)
		_MSK_SaikaPlWrTaniWeight_SI = ConvertSn.TaniTrans(_MSK_SaikaPlWrTaniWeight_CGS, ConvertSn.TaniTrans_Type.kgfToKN)
		_MSK_SaikaPlWrChokkei = CDec(_IstMainInputData.MSK_SaikaPLWRChokkei)


		' ret is never changed, so reaching this line always means success.
		Return ret
	End Function

	''' <summary>
	''' First-stage entry point: stores inputData, loads the fields, then builds both initial
	''' tables. It returns False when InputDataGetMain rejects the input or when CalcSyokiSub
	''' throws; the exception is discarded, so the caller gets no reason.
	''' </summary>
	Public Function CalcSyoki(ByVal inputData As ClsDataTandoku) As Boolean
		Dim ret As Boolean = False
		_IstMainInputData = inputData
		'---- 入力データをクラスに取り込み ------
		If Not InputDataGetMain() Then
			Return ret
		End If

		'-----------------------------------------
		'ＣＡＬＣ本体
		Try
			'初期計算
			CalcSyokiSub()
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function

	''' <summary>
	''' Builds the initial result table. The loads w2 and w3 (from MSK_ fields) and w4 and w5 (from
	''' SG_ fields) are computed once in CGS and converted for row 0. The factors qs and qk are
	''' ratios to the line's CGS unit weight and are copied unchanged to both rows. Every column is
	''' String, so numbers are stored as text and parsed back with CDbl in the sag-tension stage.
	''' </summary>
	Private Sub CalcSyokiSub()
		Dim w2 As Double    '地域別風力考慮による撤去後の支持線より上に架空電力線が載荷している場合の線荷重（鉛直荷重 kg/m)
		Dim w3 As Double    '地域別風力考慮による撤去後の支持線に撤去後の架空電力線が載荷している場合の線荷重（鉛直荷重 kg/m)
		Dim w4 As Double    '地域別風力考慮による撤去後の支持線より上に架空電力線が載荷している場合の線荷重（横方向水平荷重 kg/m)
		Dim w5 As Double    '地域別風力考慮による撤去後の支持線より下に架空電力線が載荷している場合の線荷重（横方向水平荷重 kg/m)
		Dim q1 As Double    'η1'最大荷重時負荷係数
		' The local table is disposed at End Using, so results survive only through the two .Copy
		' calls near the end.
		Using dtInitialCalcResult As New DataTable("初期計算結果")
			With dtInitialCalcResult

				.Columns.Add("単位断面積当たり重量(δ)", GetType(String))
				.Columns.Add("単位断面積当たり張力 (f1)", GetType(String))
				.Columns.Add("最大荷重時負荷係数(qs)", GetType(String))
				.Columns.Add("作業状態負荷係数(qk)", GetType(String))
				.Columns.Add("支持線発生安全率(sf')", GetType(String))
				.Columns.Add("載荷電力線(ロープ)サブディップ(ds)", GetType(String))

				.Columns.Add("W2", GetType(String))
				.Columns.Add("W3", GetType(String))
				.Columns.Add("W4", GetType(String))
				.Columns.Add("W5", GetType(String))
				.Columns.Add("W7", GetType(String))

				' Exactly two rows: index 0 receives SI values and index 1 CGS values throughout.
				.Rows.Add()
				.Rows.Add()

				'-----------------
				'支持線発生安全率
				'-----------------
				Select Case _IstMainInputData.Shijisen
					Case ClsCH.ShijisenType.WireRope '鋼
						' δ is unit weight over cross-section, computed in CGS and converted for
						' SI; for example, a weight of 0.5 over an area of 50 gives 0.01 in row 1.
						.Rows(1).Item("単位断面積当たり重量(δ)") = _WR_TaniWeight_CGS / _WR_Danmenseki
						.Rows(0).Item("単位断面積当たり重量(δ)") = ConvertSn.TaniTrans(_WR_TaniWeight_CGS / _WR_Danmenseki, ConvertSn.TaniTrans_Type.kgfToKN)
					Case ClsCH.ShijisenType.PowerLine 'アルミ
						.Rows(1).Item("単位断面積当たり重量(δ)") = _PL_TaniWeight_CGS / _PL_GoukeiDanmenseki
						.Rows(0).Item("単位断面積当たり重量(δ)") = ConvertSn.TaniTrans(_PL_TaniWeight_CGS / _PL_GoukeiDanmenseki, ConvertSn.TaniTrans_Type.kgfToKN)
				End Select

				Select Case _IstMainInputData.Shijisen
					Case ClsCH.ShijisenType.WireRope '鋼
						' Tension inputs were already paired per unit in InputDataGetMain, so each
						' row divides its own member without conversion.
						.Rows(0).Item("単位断面積当たり張力 (f1)") = _MSK_MaxSouteiTension_SI / _WR_Danmenseki       'f1 SI 
						.Rows(1).Item("単位断面積当たり張力 (f1)") = _MSK_MaxSouteiTension_CGS / _WR_Danmenseki    'f1 CGS
					Case ClsCH.ShijisenType.PowerLine 'アルミ
						.Rows(0).Item("単位断面積当たり張力 (f1)") = _MSK_MaxSouteiTension_SI / _PL_GoukeiDanmenseki       'f1 SI
						.Rows(1).Item("単位断面積当たり張力 (f1)") = _MSK_MaxSouteiTension_CGS / _PL_GoukeiDanmenseki    'f1 CGS
				End Select

				'W2
				Dim f_max As Double = 0.0625 * _MSK_Wind ^ 2    '最大風速の場合の単位面積当たりの風力係数
				' f_max grows with the square of MSK_Wind: a wind of 40 gives 0.0625 × 1600 = 100.
				' w2 multiplies it by the summed diameters scaled by 0.001 plus
				' _MSK_TsurikinDanmenseki per _MSK_AvrTsurikinSpace. w3 sums CGS weights, with
				' TsurikinWeight and the HeigthRenketsu weight times its length spread over that
				' same spacing. A zero spacing makes the Decimal division throw.
				Select Case _IstMainInputData.Shijisen
					Case ClsCH.ShijisenType.WireRope '鋼
						w2 = f_max * ((_WR_Kei + _MSK_WidthRenketsuRopeChokkei + _MSK_SaikaPlWrChokkei) * 0.001 + _MSK_TsurikinDanmenseki / _MSK_AvrTsurikinSpace)
						w3 = _WR_TaniWeight_CGS + _MSK_TsurikinWeight_CGS / _MSK_AvrTsurikinSpace + _MSK_WidthRenketsuRopeTaniWeight_CGS + _MSK_HeigthRenketsuTaniWeight_CGS * _MSK_HeightRenketsuRealLength / _MSK_AvrTsurikinSpace + _MSK_SaikaPlWrTaniWeight_CGS
					Case ClsCH.ShijisenType.PowerLine 'アルミ
						w2 = f_max * ((_PL_Chokkei + _MSK_WidthRenketsuRopeChokkei + _MSK_SaikaPlWrChokkei) * 0.001 + _MSK_TsurikinDanmenseki / _MSK_AvrTsurikinSpace)
						w3 = _PL_TaniWeight_CGS + _MSK_TsurikinWeight_CGS / _MSK_AvrTsurikinSpace + _MSK_WidthRenketsuRopeTaniWeight_CGS + _MSK_HeigthRenketsuTaniWeight_CGS * _MSK_HeightRenketsuRealLength / _MSK_AvrTsurikinSpace + _MSK_SaikaPlWrTaniWeight_CGS
				End Select
				.Rows(1).Item("W2") = w2                      'W2 CGS
				.Rows(1).Item("W3") = w3                      'W3 CGS
				.Rows(0).Item("W2") = ConvertSn.TaniTrans(CDec(w2), ConvertSn.TaniTrans_Type.kgfToKN)                'W2 SI
				.Rows(0).Item("W3") = ConvertSn.TaniTrans(CDec(w3), ConvertSn.TaniTrans_Type.kgfToKN)                 'W3 SI
				' q1 is the square root of w2² + w3²; for example, w2 = 3 and w3 = 4 give 5, and
				' with a unit weight of 2, qs is 2.5.
				q1 = Math.Sqrt(w2 ^ 2 + w3 ^ 2)                           '最大荷重時負荷係数
				Select Case _IstMainInputData.Shijisen
					Case ClsCH.ShijisenType.WireRope '鋼
						.Rows(0).Item("最大荷重時負荷係数(qs)") = q1 / _WR_TaniWeight_CGS
					Case ClsCH.ShijisenType.PowerLine 'アルミ
						.Rows(0).Item("最大荷重時負荷係数(qs)") = q1 / _PL_TaniWeight_CGS
				End Select
				' qs is a ratio of CGS values with no unit, so row 1 takes the row 0 value instead
				' of being recomputed.
				.Rows(1).Item("最大荷重時負荷係数(qs)") = .Rows(0).Item("最大荷重時負荷係数(qs)")

				'w4
				Dim f_sak As Double = 0.0625 * _SG_Wind ^ 2
				' Same as the w2/w3 step, but using the SG_ inputs and _SG_Wind, giving w4 and w5;
				' a zero _SG_AvrTsurikinSpace throws in the Decimal division.
				Select Case _IstMainInputData.Shijisen
					Case ClsCH.ShijisenType.WireRope '鋼
						w4 = f_sak * ((_WR_Kei + _SG_WidthRenketsuRopeChokkei + _SG_SaikaPlWrChokkei) * 0.001 + _SG_TsurikinDanmenseki / _SG_AvrTsurikinSpace)
						w5 = _WR_TaniWeight_CGS + _SG_TsurikinWeight_CGS / _SG_AvrTsurikinSpace + _SG_WidthRenketsuRopeTaniWeight_CGS + _SG_HeightRenketsuRopeTaniWeight_CGS * _SG_HeightRenketsuRopeRealLength / _SG_AvrTsurikinSpace + _SG_SaikaPlWrTaniWeight_CGS
					Case ClsCH.ShijisenType.PowerLine 'アルミ
						w4 = f_sak * ((_PL_Chokkei + _SG_WidthRenketsuRopeChokkei + _SG_SaikaPlWrChokkei) * 0.001 + _SG_TsurikinDanmenseki / _SG_AvrTsurikinSpace)
						w5 = _PL_TaniWeight_CGS + _SG_TsurikinWeight_CGS / _SG_AvrTsurikinSpace + _SG_WidthRenketsuRopeTaniWeight_CGS + _SG_HeightRenketsuRopeTaniWeight_CGS * _SG_HeightRenketsuRopeRealLength / _SG_AvrTsurikinSpace + _SG_SaikaPlWrTaniWeight_CGS
				End Select

				.Rows(1).Item("W4") = w4                      'W4 CGS
				.Rows(1).Item("W5") = w5                      'W5 CGS
				.Rows(0).Item("W4") = ConvertSn.TaniTrans(CDec(w4), ConvertSn.TaniTrans_Type.kgfToKN)                'W4 SI
				.Rows(0).Item("W5") = ConvertSn.TaniTrans(CDec(w5), ConvertSn.TaniTrans_Type.kgfToKN)                 'W5 SI
				Dim w7 As Double
				' w7 combines w4 and w5 the way q1 combines w2 and w3. qk below is w7 over the CGS
				' unit weight and, being a ratio, is copied to row 1.
				w7 = Math.Sqrt(w5 ^ 2 + w4 ^ 2)
				.Rows(1).Item("W7") = w7                      'W7 CGS
				.Rows(0).Item("W7") = ConvertSn.TaniTrans(CDec(w7), ConvertSn.TaniTrans_Type.kgfToKN)                 'W7 SI
				Select Case _IstMainInputData.Shijisen
					Case ClsCH.ShijisenType.WireRope '鋼
						.Rows(0).Item("作業状態負荷係数(qk)") = w7 / _WR_TaniWeight_CGS
					Case ClsCH.ShijisenType.PowerLine 'アルミ
						.Rows(0).Item("作業状態負荷係数(qk)") = w7 / _PL_TaniWeight_CGS
				End Select
				.Rows(1).Item("作業状態負荷係数(qk)") = .Rows(0).Item("作業状態負荷係数(qk)")

				Select Case _IstMainInputData.Shijisen
					Case ClsCH.ShijisenType.WireRope '鋼
						' sf' divides the breaking load, or _PL_Tension for a power line, by the
						' max assumed tension in each unit. These are Decimal divisions, so a zero
						' max tension throws here.
						.Rows(0).Item("支持線発生安全率(sf')") = _WR_SetsudanKajyuu_SI / _MSK_MaxSouteiTension_SI 'sf' SI
						.Rows(1).Item("支持線発生安全率(sf')") = _WR_SetsudanKajyuu_CGS / _MSK_MaxSouteiTension_CGS 'sf' CGS
					Case ClsCH.ShijisenType.PowerLine 'アルミ
						.Rows(0).Item("支持線発生安全率(sf')") = _PL_Tension_SI / _MSK_MaxSouteiTension_SI 'sf' SI
						.Rows(1).Item("支持線発生安全率(sf')") = _PL_Tension_CGS / _MSK_MaxSouteiTension_CGS 'sf' CGS
				End Select

				'20160819---- 追加例規No.011 ----------
				If _SG_MinEnsenTension_SI = 0 AndAlso _SG_MinEnsenTension_CGS = 0 Then
					' When both minimum tensions are zero, a dash placeholder is stored, which the
					' display loop detects by its '―' character. Otherwise ds = unit weight ×
					' spacing² / 8 / minimum tension per unit system; for example, 0.5 × 4² / 8 /
					' 10 = 0.1.
					.Rows(0).Item("載荷電力線(ロープ)サブディップ(ds)") = "―――"
					.Rows(1).Item("載荷電力線(ロープ)サブディップ(ds)") = "―――"
				Else
					'載荷電力線(ロープ)サブディップ(ds)のサブディップ長 SI
					.Rows(0).Item("載荷電力線(ロープ)サブディップ(ds)") = _
					CDbl(_SG_SaikaPlWrTaniWeight_SI) * CDbl(_SG_AvrTsurikinSpace) ^ 2 / 8 / CDbl(_SG_MinEnsenTension_SI)
					'載荷電力線(ロープ)サブディップ(ds)のサブディップ長 CGS
					.Rows(1).Item("載荷電力線(ロープ)サブディップ(ds)") = _
					CDbl(_SG_SaikaPlWrTaniWeight_CGS) * CDbl(_SG_AvrTsurikinSpace) ^ 2 / 8 / CDbl(_SG_MinEnsenTension_CGS)
				End If

				'---------------------------------------

				_dtInitialCalcResult = .Copy   'オリジナルデータ
				' Copy gives the fields tables independent of the disposed local one. The raw copy
				' keeps full-precision text, and only this second copy is reformatted for display.
				_dtInitialCalcResultView = .Copy '表示データ
				With _dtInitialCalcResultView
					' f1 is rounded differently per row, to five decimals in SI and three in CGS;
					' every other column uses one format for both rows.
					.Rows(0)("単位断面積当たり張力 (f1)") = CDec(.Rows(0)("単位断面積当たり張力 (f1)")).ToString("0.00000")
					.Rows(1)("単位断面積当たり張力 (f1)") = CDec(.Rows(1)("単位断面積当たり張力 (f1)")).ToString("0.000")
					For i As Integer = 0 To .Rows.Count - 1
						.Rows(i)("単位断面積当たり重量(δ)") = CDec(.Rows(i)("単位断面積当たり重量(δ)")).ToString("0.0000")
						.Rows(i)("最大荷重時負荷係数(qs)") = CDec(.Rows(i)("最大荷重時負荷係数(qs)")).ToString("0.00")
						.Rows(i)("作業状態負荷係数(qk)") = CDec(.Rows(i)("作業状態負荷係数(qk)")).ToString("0.00")
						.Rows(i)("支持線発生安全率(sf')") = CDec(.Rows(i)("支持線発生安全率(sf')")).ToString("0.00")

						'20160819---- 追加例規No.011 ----------
						If dtInitialCalcResult.Rows(i).Item("載荷電力線(ロープ)サブディップ(ds)").ToString.Contains("―") = False Then
							' The check reads the raw local table, not the view, and skips the
							' placeholder, because CDec would throw on it.
							.Rows(i)("載荷電力線(ロープ)サブディップ(ds)") = CDec(.Rows(i)("載荷電力線(ロープ)サブディップ(ds)")).ToString("0.00")
						End If
						'--------------------------------------------
					Next
				End With
			End With
		End Using

	End Sub
	'弛度張力計算
	Public Function CalcChidoTension(ByVal span As Integer) As Boolean
		' Must run after a successful CalcSyoki, because the sub reads _dtInitialCalcResult and
		' the loaded fields; while that table is still Nothing the sub throws and this returns
		' False. The span is kept for both unit rows.
		_ChidoTSpan = span

		Try
			CalcChidoTensionSub()
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function

	''' <summary>
	''' Fills a two-row table, then stores a raw copy and a display copy as CalcSyokiSub does.
	''' Tensions are rounded to three decimals in SI and one in CGS, and all sags and widths to two.
	''' </summary>
	Private Sub CalcChidoTensionSub()
		Using dtChidoTension As New DataTable("弛度張力計算結果")
			With dtChidoTension
				.Columns.Add("最大負荷時弛度(Dmax)", GetType(String))
				.Columns.Add("最大負荷時横振れ巾(Lmax)", GetType(String))
				.Columns.Add("無負荷時弛度(d)", GetType(String))
				.Columns.Add("作業時弛度(d')", GetType(String))
				.Columns.Add("無負荷時張力(T)", GetType(String))
				.Columns.Add("作業時張力(T')", GetType(String))
				.Columns.Add("作業時横振れ巾(L')", GetType(String))
				.Columns.Add("弛度増加量(⊿d)", GetType(String))
				.Rows.Add()
				.Rows.Add()
				' Each helper writes only into the row it is given and reads the matching row of
				' _dtInitialCalcResult, so the two calls do not depend on each other.
				CalcChidoTensionSub_SI(.Rows(0))
				CalcChidoTensionSub_CGS(.Rows(1))

				_dtChidoTensionCalcResult = .Copy
				_dtChidoTensionCalcResultView = .Copy
				With _dtChidoTensionCalcResultView
					.Rows(0)("無負荷時張力(T)") = CDec(.Rows(0)("無負荷時張力(T)")).ToString("0.000")
					.Rows(1)("無負荷時張力(T)") = CDec(.Rows(1)("無負荷時張力(T)")).ToString("0.0")
					.Rows(0)("作業時張力(T')") = CDec(.Rows(0)("作業時張力(T')")).ToString("0.000")
					.Rows(1)("作業時張力(T')") = CDec(.Rows(1)("作業時張力(T')")).ToString("0.0")
					For i As Integer = 0 To .Rows.Count - 1
						.Rows(i)("最大負荷時弛度(Dmax)") = CDec(.Rows(i)("最大負荷時弛度(Dmax)")).ToString("0.00")
						.Rows(i)("最大負荷時横振れ巾(Lmax)") = CDec(.Rows(i)("最大負荷時横振れ巾(Lmax)")).ToString("0.00")
						.Rows(i)("無負荷時弛度(d)") = CDec(.Rows(i)("無負荷時弛度(d)")).ToString("0.00")
						.Rows(i)("作業時弛度(d')") = CDec(.Rows(i)("作業時弛度(d')")).ToString("0.00")
						.Rows(i)("作業時横振れ巾(L')") = CDec(.Rows(i)("作業時横振れ巾(L')")).ToString("0.00")
						.Rows(i)("弛度増加量(⊿d)") = CDec(.Rows(i)("弛度増加量(⊿d)")).ToString("0.00")
					Next
				End With
			End With
		End Using
	End Sub

	''' <summary>
	''' Computes the CGS row from row 1 of the raw initial table and the _CGS fields. It solves two
	''' cubics that share a k3 built from the max-load state (qs, f1): one with qk for the working
	''' stress, and one with a load factor of 1 for the no-load stress. Each stress times
	''' cross-section gives T' or T, and each sag follows load × span² / (8 × tension). Order
	''' matters: T' before d', T before d, and ⊿d last.
	''' </summary>
	Private Sub CalcChidoTensionSub_CGS(ByVal dr As DataRow)

		Dim qs As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("最大荷重時負荷係数(qs)")) '
		Dim qk As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("作業状態負荷係数(qk)")) '
		Dim f1 As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("単位断面積当たり張力 (f1)"))
		Dim delta As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("単位断面積当たり重量(δ)"))
		Dim w2 As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("W2"))
		Dim w3 As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("W3"))
		Dim w4 As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("W4"))
		Dim w5 As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("W5"))
		Dim w7 As Double = CDbl(_dtInitialCalcResult.Rows(1).Item("W7"))
		Dim k3 As Double
		Dim m3_ion As Double
		Dim m3_no As Double
		Dim f3_ion As Double
		Dim f3_no As Double


		'４）弛度張力計算
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				'無負荷時張力(T)
				k3 = -(f1 - (qs * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_WR_DanseiKeisuu_CGS) / (24 * (f1 ^ 2)))
				' k3 above is the negated f1 minus (qs·δ)²·span²·E/(24·f1²), and m3 scales (qk·δ)²
				' the same way. The root x of x³ + k3·x² = m3 is the working stress; for example,
				' k3 = −2 and m3 = 1 give a root near 2.21.
				m3_ion = (qk * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_WR_DanseiKeisuu_CGS) / 24
				Dim f1To3 As Double = CalcTheThirdExpression(k3, m3_ion)
				' f3_ion is the working-state stress and f3_no the no-load stress, both per unit
				' cross-section, so they are multiplied by the cross-section below.
				f3_ion = f1To3
				' Same k3, with a load factor of 1 in place of qk, gives the no-load stress.
				m3_no = (1 * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_WR_DanseiKeisuu_CGS) / 24
				f1To3 = CalcTheThirdExpression(k3, m3_no)

				f3_no = f1To3
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				'無負荷時張力(T)
				k3 = -(f1 - (qs * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_PL_DanseiKeisuu_CGS) / (24 * (f1 ^ 2)))
				m3_ion = (qk * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_PL_DanseiKeisuu_CGS) / 24
				Dim f1To3 As Double = CalcTheThirdExpression(k3, m3_ion)
				f3_ion = f1To3
				m3_no = (1 * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_PL_DanseiKeisuu_CGS) / 24
				f1To3 = CalcTheThirdExpression(k3, m3_no)
				f3_no = f1To3
		End Select
		'④実短度(Dmax)
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				' Dmax = qs × span² × unit weight / 8 / max tension; for example, qs 2.5, span 40,
				' weight 0.5 and tension 1000 give 2.5 × 1600 × 0.5 / 8 / 1000 = 0.25.
				dr("最大負荷時弛度(Dmax)") = qs * _ChidoTSpan ^ 2 * CDbl(_WR_TaniWeight_CGS) / 8 / CDbl(_MSK_MaxSouteiTension_CGS)

			Case ClsCH.ShijisenType.PowerLine 'アルミ
				dr("最大負荷時弛度(Dmax)") = qs * _ChidoTSpan ^ 2 * CDbl(_PL_TaniWeight_CGS) / 8 / CDbl(_MSK_MaxSouteiTension_CGS)
		End Select
		' Lmax scales Dmax by sin(atan(w2 / w3)); with w2 = 3 and w3 = 4 that factor is 0.6, so a
		' Dmax of 0.25 gives 0.15. The Dmax cell was just written as text and is parsed back with
		' CDbl.
		dr("最大負荷時横振れ巾(Lmax)") = CDbl(dr("最大負荷時弛度(Dmax)")) * Math.Sin(Math.Atan(w2 / w3))

		'⑦作業時張力(T')
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				' Stress times cross-section turns the cubic's root back into a tension, and this
				' must precede the d' line, which divides by it.
				dr("作業時張力(T')") = f3_ion * CDbl(_WR_Danmenseki)
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				dr("作業時張力(T')") = f3_ion * CDbl(_PL_GoukeiDanmenseki)
		End Select

		'③作業時弛度(d')
		dr("作業時弛度(d')") = w7 * _ChidoTSpan ^ 2 / (8 * CDbl(dr("作業時張力(T')")))
		' Same sin(atan) scaling as Lmax, using the working-state loads w4 and w5.
		dr("作業時横振れ巾(L')") = CDbl(dr("作業時弛度(d')")) * Math.Sin(Math.Atan(w4 / w5))

		'⑥無負荷時張力(T)
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				' The no-load tension must exist before d below divides by it.
				dr("無負荷時張力(T)") = f3_no * CDbl(_WR_Danmenseki)
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				dr("無負荷時張力(T)") = f3_no * CDbl(_PL_GoukeiDanmenseki)
		End Select


		'⑤無負荷時弛度(d)
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				' The no-load sag uses the bare unit weight with no load factor, while Dmax uses
				' qs and d' uses w7.
				dr("無負荷時弛度(d)") = CDbl(_WR_TaniWeight_CGS) * _ChidoTSpan ^ 2 / (8 * CDbl(dr("無負荷時張力(T)")))
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				dr("無負荷時弛度(d)") = CDbl(_PL_TaniWeight_CGS) * _ChidoTSpan ^ 2 / (8 * CDbl(dr("無負荷時張力(T)")))
		End Select

		'②弛度増加量(Σd)
		dr("弛度増加量(⊿d)") = CDbl(dr("作業時弛度(d')")) - CDbl(dr("無負荷時弛度(d)"))
	End Sub

	''' <summary>
	''' Mirror of CalcChidoTensionSub_CGS for row 0: the same formulas fed from row 0 of the raw
	''' initial table and the _SI fields, so a change to one formula needs the same change in both
	''' subs.
	''' </summary>
	Private Sub CalcChidoTensionSub_SI(ByVal dr As DataRow)

		Dim qs As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("最大荷重時負荷係数(qs)")) '
		Dim qk As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("作業状態負荷係数(qk)")) '
		Dim f1 As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("単位断面積当たり張力 (f1)"))
		Dim delta As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("単位断面積当たり重量(δ)"))
		Dim w2 As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("W2"))
		Dim w3 As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("W3"))
		Dim w4 As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("W4"))
		Dim w5 As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("W5"))
		Dim w7 As Double = CDbl(_dtInitialCalcResult.Rows(0).Item("W7"))
		Dim k3 As Double
		Dim m3_ion As Double
		Dim m3_no As Double
		Dim f3_ion As Double
		Dim f3_no As Double

		'４）弛度張力計算
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				'無負荷時張力(T)
				k3 = -(f1 - (qs * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_WR_DanseiKeisuu_SI) / (24 * (f1 ^ 2)))
				' This uses the SI modulus; qs and qk equal the CGS row's ratios, while δ and f1
				' are the SI values.
				m3_ion = (qk * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_WR_DanseiKeisuu_SI) / 24
				Dim f1To3 As Double = CalcTheThirdExpression(k3, m3_ion)
				f3_ion = f1To3
				m3_no = (1 * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_WR_DanseiKeisuu_SI) / 24
				f1To3 = CalcTheThirdExpression(k3, m3_no)

				f3_no = f1To3
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				'無負荷時張力(T)
				k3 = -(f1 - (qs * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_PL_DanseiKeisuu_SI) / (24 * (f1 ^ 2)))
				m3_ion = (qk * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_PL_DanseiKeisuu_SI) / 24
				Dim f1To3 As Double = CalcTheThirdExpression(k3, m3_ion)
				f3_ion = f1To3
				m3_no = (1 * delta) ^ 2 * _ChidoTSpan ^ 2 * CDbl(_PL_DanseiKeisuu_SI) / 24
				f1To3 = CalcTheThirdExpression(k3, m3_no)
				f3_no = f1To3
		End Select
		'④実短度(Dmax)
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				' This uses the SI unit weight and the SI max tension, both set in
				' InputDataGetMain.
				dr("最大負荷時弛度(Dmax)") = qs * _ChidoTSpan ^ 2 * CDbl(_WR_TaniWeight_SI) / 8 / CDbl(_MSK_MaxSouteiTension_SI)
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				dr("最大負荷時弛度(Dmax)") = qs * _ChidoTSpan ^ 2 * CDbl(_PL_TaniWeight_SI) / 8 / CDbl(_MSK_MaxSouteiTension_SI)
		End Select
		dr("最大負荷時横振れ巾(Lmax)") = CDbl(dr("最大負荷時弛度(Dmax)")) * Math.Sin(Math.Atan(w2 / w3))

		'⑦作業時張力(T')
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				dr("作業時張力(T')") = f3_ion * CDbl(_WR_Danmenseki)
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				dr("作業時張力(T')") = f3_ion * CDbl(_PL_GoukeiDanmenseki)
		End Select
		'③作業時弛度(d')
		dr("作業時弛度(d')") = w7 * _ChidoTSpan ^ 2 / (8 * CDbl(dr("作業時張力(T')")))
		dr("作業時横振れ巾(L')") = CDbl(dr("作業時弛度(d')")) * Math.Sin(Math.Atan(w4 / w5))

		'⑥無負荷時張力(T)
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				dr("無負荷時張力(T)") = f3_no * CDbl(_WR_Danmenseki)
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				dr("無負荷時張力(T)") = f3_no * CDbl(_PL_GoukeiDanmenseki)
		End Select
		'⑤無負荷時弛度(d)
		Select Case _IstMainInputData.Shijisen
			Case ClsCH.ShijisenType.WireRope '鋼
				' This uses the SI unit weight over the SI no-load tension; the cell stays as text
				' for the ⊿d subtraction below.
				dr("無負荷時弛度(d)") = CDbl(_WR_TaniWeight_SI) * _ChidoTSpan ^ 2 / (8 * CDbl(dr("無負荷時張力(T)")))
			Case ClsCH.ShijisenType.PowerLine 'アルミ
				dr("無負荷時弛度(d)") = CDbl(_PL_TaniWeight_SI) * _ChidoTSpan ^ 2 / (8 * CDbl(dr("無負荷時張力(T)")))
		End Select

		'②弛度増加量(Σd)
		dr("弛度増加量(⊿d)") = CDbl(dr("作業時弛度(d')")) - CDbl(dr("無負荷時弛度(d)"))
	End Sub
	'3次方程式の根を求める
	Private Function CalcTheThirdExpression(k3 As Double, m3 As Double) As Double
		' Finds a root of x³ + k3·x² − m3 = 0. It steps x = 0, 1, 2, … until the value turns
		' positive, brackets the root between that integer and the one below, then bisects,
		' keeping the half whose ends differ in MathSn.MySgn. For example, k3 = −2 and m3 = 1 give
		' −1, −2, −1, 8 at x = 0 to 3, so the bracket is 2 to 3.
		Dim dblAns As Double
		Dim dblCounter As Double = 0
		Dim dblx0 As Double
		Dim dblx1 As Double
		Dim dblPrevX As Double
		Dim dbly As Double
		Dim dbly0 As Double
		Dim dbly1 As Double
		Dim dblTemp As Double

		Do
			dbly = dblCounter ^ 3 + k3 * dblCounter ^ 2 - m3
			If dbly > 0 Then
				Exit Do
			Else
				dblCounter = dblCounter + 1
			End If
		Loop
		' If the first probe at x = 0 is already positive, the bracket becomes −1 to 0; otherwise
		' the last non-positive integer is the lower end.
		dblx0 = dblCounter - 1
		dblx1 = dblCounter

		Do
			dbly0 = dblx0 ^ 3 + k3 * dblx0 ^ 2 - m3
			dbly1 = dblx1 ^ 3 + k3 * dblx1 ^ 2 - m3
			dblPrevX = dblx0
			dblTemp = dbly0
			If dblx0 >= dblx1 Then
				Continue Do
			End If
			Do
				' Bisection needs opposite signs at the two ends; after a search of at least one
				' step, y(x0) ≤ 0 and y(x1) > 0.
				If MathSn.MySgn(dbly0) = MathSn.MySgn(dbly1) Then
					Exit Do
				End If
				If dbly0 = 0 Then
					dblAns = dblx0
					Return dblAns
				End If
				If dbly1 = 0 Then
					dblAns = dblx1
					Return dblAns
				End If
				' Midpoint of the bracket: 2 and 3 give 2.5, whose value 2.125 is positive, so it
				' replaces the upper end.
				dblAns = (dblx0 + dblx1) / 2
				dbly = dblAns ^ 3 + k3 * dblAns ^ 2 - m3
				If dblAns = dblPrevX Then
					Return dblAns
				End If
				If dbly = dblTemp Then
					Return dblAns
				End If
				' Whichever end shares the midpoint's MySgn result moves to the midpoint, so the
				' bracket halves on each pass.
				If MathSn.MySgn(dbly) = MathSn.MySgn(dbly0) Then
					dblx0 = dblAns : dbly0 = dbly
				End If
				If MathSn.MySgn(dbly) = MathSn.MySgn(dbly1) Then
					dblx1 = dblAns : dbly1 = dbly
				End If
				' Keeping the last midpoint and its value lets the checks above stop once halving
				' no longer changes x or y.
				dblPrevX = dblAns : dblTemp = dbly
			Loop
		Loop
	End Function


#Region "IDisposable Support"
	' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
	Protected Overridable Sub Dispose(ByVal disposing As Boolean)
		' This only records disposal in disposedValue; no field is released here.
		If Not Me.disposedValue Then
		End If
		Me.disposedValue = True
	End Sub

	' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
	Public Sub Dispose() Implements IDisposable.Dispose
		Dispose(True)
		GC.SuppressFinalize(Me)
	End Sub
#End Region

End Class
