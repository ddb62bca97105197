' Fills this report's construction-condition fields from _IstInputData, for the state chosen by
' J01_jyoutai. Each value field already holds layout text with an "@" placeholder, and Replace
' puts the value in its place. The method therefore needs the text to be unfilled: a second call
' would find no placeholder and change nothing. The three Case branches have the same shape and
' differ only in the input fields (TTS03, ENS03 or TKS03) and the column labels they use. The
' tension field has two placeholders, "@1" for the number and "@2" for the unit.
Imports Gslsn08.Sys

Partial Public Class ARptR02Input
	Inherits DataDynamics.ActiveReports.ActiveReport3

	Private Sub SekouJyoukenView()

		' A state that matches none of the three cases leaves every placeholder in the printed
		' text.
		Select Case _IstInputData.J01_jyoutai

			Case ParamJyoutai.Tenkai	'牽引時
				Me.txtTsurikinWeight.Text = Me.txtTsurikinWeight.Text.Replace("@", _IstInputData.TTS03_TsurikinWeight)
				Me.txtTsurikinDanmenseki.Text = Me.txtTsurikinDanmenseki.Text.Replace("@", _IstInputData.TTS03_TsurikinDanmenseki)
				Me.txtShijikiWeight.Text = Me.txtShijikiWeight.Text.Replace("@", _IstInputData.TTS03_ShijikiWeight)
				' The two column headers are set outright, not filled from a placeholder, so their
				' layout text is replaced whatever it was.
				Me.txtColumn1FEWeight.Text = "先端の重量"
				Me.txtColumn2FEWeight.Text = "自　走　器"
				Me.txtFEWeight.Text = Me.txtFEWeight.Text.Replace("@", _IstInputData.TTS03_SentanWeight)
				Me.txtFEWeightOther.Text = Me.txtFEWeightOther.Text.Replace("@", _IstInputData.TTS03_SentanWeightOther)
				' Both weights are converted to Decimal before adding, so the total is a numeric
				' sum rather than joined text; for example 12.5 and 3 print as 15.5.
				Me.txtFEWeightAll.Text = Me.txtFEWeightAll.Text.Replace("@", (CType(_IstInputData.TTS03_SentanWeight, Decimal) + CType(_IstInputData.TTS03_SentanWeightOther, Decimal)).ToString)
				Me.txtTsurikinSpace.Text = Me.txtTsurikinSpace.Text.Replace("@", _IstInputData.TTS03_TsurikinSpace)
				' The tension is converted only when KentouTani and _PrintTani differ. When both
				' are True or both are False, the stored value is printed unchanged next to the
				' unit text for that flag.
				If _IstInputData.KentouTani Then							'検討時（設定単位）
					If _PrintTani Then										'出力単位設定　True:kN　False:kgf
						' "kN " has a trailing space, so it is the same three characters long as
						' "kgf".
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", _IstInputData.TTS03_MaxShijiPointTension).Replace("@2", "kN ")
					Else
						' The value from TaniTrans with Ton_None is rounded to a whole number by
						' the "0" format, so 1234.6 prints as "1235".
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", ConvertSn.TaniTrans(CType(_IstInputData.TTS03_MaxShijiPointTension, Decimal), ConvertSn.TaniTrans_Type.Ton_None).ToString("0")).Replace("@2", "kgf")
					End If
				Else														'検討時（kN）
					If _PrintTani Then										'出力単位設定　True:kN　False:kgf
						' The value from TaniTrans with kN_None keeps two decimals through the
						' "0.00" format, so 12.346 prints as "12.35".
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", ConvertSn.TaniTrans(CType(_IstInputData.TTS03_MaxShijiPointTension, Decimal), ConvertSn.TaniTrans_Type.kN_None).ToString("0.00")).Replace("@2", "kN ")
					Else
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", _IstInputData.TTS03_MaxShijiPointTension).Replace("@2", "kgf")
					End If
				End If

			' Same steps as the case above, reading the ENS03 fields and using a different second
			' column label.
			Case ParamJyoutai.Ensen	'延線時
				Me.txtTsurikinWeight.Text = Me.txtTsurikinWeight.Text.Replace("@", _IstInputData.ENS03_TsurikinWeight)
				Me.txtTsurikinDanmenseki.Text = Me.txtTsurikinDanmenseki.Text.Replace("@", _IstInputData.ENS03_TsurikinDanmenseki)
				Me.txtShijikiWeight.Text = Me.txtShijikiWeight.Text.Replace("@", _IstInputData.ENS03_ShijikiWeight)
				Me.txtColumn1FEWeight.Text = "先端の重量"
				Me.txtColumn2FEWeight.Text = "ｶｳﾝﾀｰｳｪｲﾄ、延線ﾖｰｸ"
				Me.txtFEWeight.Text = Me.txtFEWeight.Text.Replace("@", _IstInputData.ENS03_SentanWeight)
				Me.txtFEWeightOther.Text = Me.txtFEWeightOther.Text.Replace("@", _IstInputData.ENS03_SentanWeightOther)
				' The sum follows the same rule: both parts become Decimal first, so 20 and 4.5
				' give 24.5.
				Me.txtFEWeightAll.Text = Me.txtFEWeightAll.Text.Replace("@", (CType(_IstInputData.ENS03_SentanWeight, Decimal) + CType(_IstInputData.ENS03_SentanWeightOther, Decimal)).ToString)
				Me.txtTsurikinSpace.Text = Me.txtTsurikinSpace.Text.Replace("@", _IstInputData.ENS03_TsurikinSpace)
				If _IstInputData.KentouTani Then						'検討時（設定単位）
					If _PrintTani Then									'出力単位設定　True:kN　False:kgf
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", _IstInputData.ENS03_MaxShijiPointTension).Replace("@2", "kN ")
					Else
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", ConvertSn.TaniTrans(CType(_IstInputData.ENS03_MaxShijiPointTension, Decimal), ConvertSn.TaniTrans_Type.Ton_None).ToString("0")).Replace("@2", "kgf")
					End If
				Else														'検討時（kN）
					If _PrintTani Then										'出力単位設定　True:kN　False:kgf
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", ConvertSn.TaniTrans(CType(_IstInputData.ENS03_MaxShijiPointTension, Decimal), ConvertSn.TaniTrans_Type.kN_None).ToString("0.00")).Replace("@2", "kN ")
					Else
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", _IstInputData.ENS03_MaxShijiPointTension).Replace("@2", "kgf")
					End If
				End If

			' Same steps again with the TKS03 fields; here the Syuutan weights fill the weight
			' fields.
			Case ParamJyoutai.Kaisyuu	'3.終端局
				Me.txtTsurikinWeight.Text = Me.txtTsurikinWeight.Text.Replace("@", _IstInputData.TKS03_TsurikinWeight)
				Me.txtTsurikinDanmenseki.Text = Me.txtTsurikinDanmenseki.Text.Replace("@", _IstInputData.TKS03_TsurikinDanmenseki)
				Me.txtShijikiWeight.Text = Me.txtShijikiWeight.Text.Replace("@", _IstInputData.TKS03_ShijikiWeight)
				Me.txtColumn1FEWeight.Text = "終端の重量"
				Me.txtColumn2FEWeight.Text = "端末ブレーキ"
				Me.txtFEWeight.Text = Me.txtFEWeight.Text.Replace("@", _IstInputData.TKS03_SyuutanWeight)
				Me.txtFEWeightOther.Text = Me.txtFEWeightOther.Text.Replace("@", _IstInputData.TKS03_SyuutanWeightOther)
				Me.txtFEWeightAll.Text = Me.txtFEWeightAll.Text.Replace("@", (CType(_IstInputData.TKS03_SyuutanWeight, Decimal) + CType(_IstInputData.TKS03_SyuutanWeightOther, Decimal)).ToString)
				Me.txtTsurikinSpace.Text = Me.txtTsurikinSpace.Text.Replace("@", _IstInputData.TKS03_TsurikinSpace)
				If _IstInputData.KentouTani Then							'検討時（設定単位）
					If _PrintTani Then										'出力単位設定　True:kN　False:kgf
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", _IstInputData.TKS03_MaxShijiPointTension).Replace("@2", "kN ")
					Else
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", ConvertSn.TaniTrans(CType(_IstInputData.TKS03_MaxShijiPointTension, Decimal), ConvertSn.TaniTrans_Type.Ton_None).ToString("0")).Replace("@2", "kgf")
					End If
				Else														'検討時（kN）
					If _PrintTani Then										'出力単位設定　True:kN　False:kgf
						' As in the other branches, conversion happens only when the two unit
						' flags differ.
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", ConvertSn.TaniTrans(CType(_IstInputData.TKS03_MaxShijiPointTension, Decimal), ConvertSn.TaniTrans_Type.kN_None).ToString("0.00")).Replace("@2", "kN ")
					Else
						Me.txtMaxShijiTension.Text = Me.txtMaxShijiTension.Text.Replace("@1", _IstInputData.TKS03_MaxShijiPointTension).Replace("@2", "kgf")
					End If
				End If
		End Select

	End Sub


End Class
