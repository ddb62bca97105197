' Builds the help text shown in rtxtHelp for the input control that is passed in, on the ENS03,
' TKS02 and TKS03 pages. Each method matches the control against its own fixed list, builds a
' title line, a blank line, a description and usually an allowed-range line, then writes the
' result into rtxtHelp. Some range lines depend on rdoSi.Checked. The TKS02 texts also depend on
' the SelectedIndex of the two line-type combos, so the help reflects whatever those controls hold
' at the moment of the call.
Option Explicit On

Imports Gslsn08.Umu
Imports Gslsn08.Win.Forms


Partial Public Class FrmRMain
	Inherits System.Windows.Forms.Form

#Region "【ヘルプビュー】"
	''' <summary>
	''' Help for the ENS03 page. ctrl must not be Nothing, because ctrl.Equals is called on it;
	''' Control does not override Equals, so each match is by object reference.
	''' </summary>
	Private Sub HelpENS03(ByVal ctrl As Control)
		'選択したコントロールのヘルプを表示
		Dim wStr As String = ""

		' Select Case True evaluates the Case expressions in order and runs the first that is
		' True. There is no Case Else, so a control outside this list leaves wStr empty and clears
		' the help box.
		Select Case True

			Case ctrl.Equals(Me.txtENS03_SentanWeight)
				wStr = "　<<先端の重量(カウンタウェイト、延線ヨーク)>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　先端の重量(カウンタウェイト、延線ヨーク)を入力" & Environment.NewLine()
				' The range appears only as help text; this method does not check the entered
				' value.
				wStr = wStr & "　【入力可能範囲：0～99】"

			Case ctrl.Equals(Me.txtENS03_SentanWeightOther)
				wStr = "　<<先端の重量(その他)>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　先端の重量(その他)を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0～99】"

			Case ctrl.Equals(Me.txtENS03_TsuriWeight)
				wStr = "　<<吊金車重量>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　吊金車の重量を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：1.00～10.00】"

			Case ctrl.Equals(Me.txtENS03_TsuriDanmenseki)
				wStr = "　<<吊金車断面積>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　吊金車の断面積を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0.00～4.00】"

			Case ctrl.Equals(Me.txtENS03_TsuriSpace)
				wStr = "　<<吊金車間隔>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　吊金車の設置間隔を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：1～50】"

			Case ctrl.Equals(Me.txtENS03_ShijikiWeight)
				wStr = "　<<支持器(金車)重量>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　支持器(金車)の重量を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：1.00～100.00】"

			Case ctrl.Equals(Me.txtENS03_MaxShijiTenTension)
				wStr = "　<<最大支持点張力>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　最大支持点張力を入力" & Environment.NewLine()
				' The range follows the rdoSi state at the time of the call: checked gives
				' 1.00～150.00, unchecked gives 100～15000.
				If rdoSi.Checked = True Then
					wStr = wStr & "　【入力可能範囲：1.00～150.00】"
				Else
					wStr = wStr & "　【入力可能範囲：100～15000】"
				End If

			Case ctrl.Equals(Me.txtENS03_SGWind)
				wStr = "　<<作業時検討風速>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　作業時検討風速を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0～40】"

			Case ctrl.Equals(Me.cmbENS03_EnsenHoukou)
				wStr = "　<<延線方向>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　延線する方向を選択" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　(D)――>(E)　ドラム場からエンジン場に向かって延線" & Environment.NewLine()
				wStr = wStr & "　(D)<――(E)　エンジン場からドラム場に向かって延線"

		End Select

		' Assigning replaces any earlier help, including with an empty string for an unlisted
		' control.
		Me.rtxtHelp.Text = wStr

	End Sub

	''' <summary>
	''' Help for the TKS02 page. For the support line and the attached line, index 0 of the type
	''' combo selects the rope wording and index 1 the power-line wording. The same index also
	''' decides whether a range or a maintenance hint is shown.
	''' </summary>
	Private Sub HelpTKS02(ByVal ctrl As Control)
		'選択したコントロールのヘルプを表示
		Dim wStr As String = ""

		Select Case True

			Case ctrl.Equals(Me.cmbTKS02_ShijiRD)
				wStr = "　<<支持線のタイプ(ロープ、電力線)の選択>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　支持線のタイプを選択" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　　ロープ、電力線"

			Case ctrl.Equals(Me.cmbTKS02_Shiji)
				Dim rdn As String = ""
				Dim wDenLin As String = ""
				' Any index other than 0 or 1, such as -1 when nothing is selected, leaves rdn and
				' wDenLin empty. The title then reads "支持線()の選択" and the hint line is blank.
				Select Case Me.cmbTKS02_ShijiRD.SelectedIndex
					Case 0 : rdn = "ロープ"
						wDenLin = "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"
					Case 1
						rdn = "電力線"
						wDenLin = "　※追加等は、「ツール」→「電力線データメンテナンス」より可能"
				End Select
				wStr = "　<<支持線(" & rdn & ")の選択>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　支持線(" & rdn & ")を選択" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & wDenLin


			Case ctrl.Equals(Me.txtTKS02_ShijiDanseiKeisuu)
				Dim wRDN As String = ""
				' Index 0 gives an editable value with an rdoSi-dependent range: 10.00～300.00 when
				' checked, 1.000～30.000 otherwise. Index 1 gives a note that the value shown comes
				' from registered power-line data, with no range. Any other index leaves wStr
				' empty.
				Select Case Me.cmbTKS02_ShijiRD.SelectedIndex
					Case 0
						wStr = "　<<支持線(ロープ)の弾性係数>>" & Environment.NewLine()
						wStr = wStr & "" & Environment.NewLine()
						wStr = wStr & "　支持線(ロープ)の弾性係数を入力" & Environment.NewLine()
						If rdoSi.Checked = True Then
							wStr = wStr & "　【入力可能範囲：10.00～300.00】"
						Else
							wStr = wStr & "　【入力可能範囲：1.000～30.000】"
						End If

					Case 1
						wStr = "　<<支持線(電力線)の弾性係数>>" & Environment.NewLine()
						wStr = wStr & "" & Environment.NewLine()
						wStr = wStr & "　支持線(電力線)の弾性係数" & Environment.NewLine()
						wStr = wStr & "" & Environment.NewLine()
						wStr = wStr & "　※電力線の弾性係数は登録データを表示中" & Environment.NewLine()
						wStr = wStr & "　　変更は、「ツール」→「電力線データメンテナンス」より可能"

				End Select

			Case ctrl.Equals(Me.txtTKS02_ShijiTensionZoukaritsu)
				Dim rdn As String = ""
				Select Case Me.cmbTKS02_ShijiRD.SelectedIndex
					Case 0 : rdn = "ロープ"
					Case 1 : rdn = "電力線"
				End Select
				wStr = "　<<支持線(" & rdn & ")の張力増加率>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　支持線(" & rdn & ")の張力増加率を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0.000～1.000】"

			Case ctrl.Equals(Me.cmbTKS02_HuzokuRDN)
				wStr = "　<<付属線のタイプ(ロープ、電力線、無し)の選択>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　付属線のタイプを選択" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　　ロープ、電力線、無し"

			Case ctrl.Equals(Me.cmbTKS02_Huzoku)
				Dim rdn As String = ""
				Dim wDenLin As String = ""
				' Index 2 is the "無し" type. Exit Sub returns before rtxtHelp is assigned, so the
				' previous help text stays on screen instead of being cleared.
				Select Case Me.cmbTKS02_HuzokuRDN.SelectedIndex
					Case 0
						rdn = "ロープ"
						wDenLin = "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"
					Case 1
						rdn = "電力線"
						wDenLin = "　※追加等は、「ツール」→「電力線データメンテナンス」より可能"
					Case 2
						Exit Sub
				End Select
				wStr = "　<<付属線(" & rdn & ")の選択>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　付属線(" & rdn & ")を選択" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & wDenLin

			Case ctrl.Equals(Me.txtTKS02_HuzokuIniTension)
				Dim rdn As String = ""
				' Same Exit Sub rule as for the attached-line combo. For example, index 1 with
				' rdoSi unchecked produces the title "<<付属線(電力線)の初期張力>>" and the range "1～1000".
				Select Case Me.cmbTKS02_HuzokuRDN.SelectedIndex
					Case 0
						rdn = "ロープ"
					Case 1
						rdn = "電力線"
					Case 2
						Exit Sub
				End Select
				wStr = "　<<付属線(" & rdn & ")の初期張力>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　付属線(" & rdn & ")の初期張力を入力" & Environment.NewLine()
				' Checked rdoSi gives 0.01～10.00; unchecked gives 1～1000. The connecting-rope
				' initial tension below uses the same pair.
				If rdoSi.Checked = True Then
					wStr = wStr & "　【入力可能範囲：0.01～10.00】"
				Else
					wStr = wStr & "　【入力可能範囲：1～1000】"
				End If

			Case ctrl.Equals(Me.txtTKS02_HuzokuTensionZoukaritsu)
				Dim rdn As String = ""
				' Index 2 again returns early and leaves the old help in place. Index -1 falls
				' through with rdn empty.
				Select Case Me.cmbTKS02_HuzokuRDN.SelectedIndex
					Case 0
						rdn = "ロープ"
					Case 1
						rdn = "電力線"
					Case 2
						Exit Sub
				End Select
				wStr = "　<<付属線(" & rdn & ")の張力増加率>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　付属線(" & rdn & ")の張力増加率を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0.000～1.000】"

			' The connecting-rope entries do not read either type combo, so their text is fixed
			' apart from the rdoSi-dependent range.
			Case ctrl.Equals(Me.cmbTKS02_RenketsuRope)
				wStr = "　<<連結ロープの選択>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　連結ロープを選択" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"

			Case ctrl.Equals(Me.txtTKS02_RenketsuRopeIniTension)
				wStr = "　<<連結ロープの初期張力>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　連結ロープの初期張力を入力" & Environment.NewLine()
				If rdoSi.Checked = True Then
					wStr = wStr & "　【入力可能範囲：0.01～10.00】"
				Else
					wStr = wStr & "　【入力可能範囲：1～1000】"
				End If

			Case ctrl.Equals(Me.txtTKS02_RenketsuRopeTensionZoukaritsu)
				wStr = "　<<連結ロープの張力増加率>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　連結ロープの張力増加率を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0.000～1.000】"

		End Select

		' This assignment is reached for every case except the three attached-line entries when
		' the attached-line type is index 2.
		Me.rtxtHelp.Text = wStr

	End Sub

	''' <summary>
	''' Help for the TKS03 page. It has the same structure and the same ranges as HelpENS03. The tip
	''' weights are replaced by terminal weights, and the stringing direction is replaced by the
	''' recovery direction.
	''' </summary>
	Private Sub HelpTKS03(ByVal ctrl As Control)
		'選択したコントロールのヘルプを表示
		Dim wStr As String = ""

		Select Case True

			Case ctrl.Equals(Me.txtTKS03_SyuutanWeight)
				wStr = "　<<終端の重量(端末ブレーキ、ヨーク等)>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　終端の重量(端末ブレーキ、ヨーク等)を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0～99】"

			Case ctrl.Equals(Me.txtTKS03_SyuutanWeightOther)
				wStr = "　<<終端の重量(その他)>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　終端の重量(その他)を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0～99】"

			Case ctrl.Equals(Me.txtTKS03_TsuriWeight)
				wStr = "　<<吊金車重量>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　吊金車の重量を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：1.00～10.00】"

			Case ctrl.Equals(Me.txtTKS03_TsuriDanmenseki)
				wStr = "　<<吊金車断面積>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　吊金車の断面積を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0.00～4.00】"

			Case ctrl.Equals(Me.txtTKS03_TsuriSpace)
				wStr = "　<<吊金車間隔>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　吊金車の設置間隔を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：1～50】"

			Case ctrl.Equals(Me.txtTKS03_ShijikiWeight)
				wStr = "　<<支持器(金車)重量>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　支持器(金車)の重量を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：1.00～100.00】"

			Case ctrl.Equals(Me.txtTKS03_MaxShijiTenTension)
				wStr = "　<<最大支持点張力>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　最大支持点張力を入力" & Environment.NewLine()
				' Same rdoSi switch as on ENS03: 1.00～150.00 when checked, 100～15000 otherwise.
				If rdoSi.Checked = True Then
					wStr = wStr & "　【入力可能範囲：1.00～150.00】"
				Else
					wStr = wStr & "　【入力可能範囲：100～15000】"
				End If

			Case ctrl.Equals(Me.txtTKS03_SGWind)
				wStr = "　<<作業時検討風速>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　作業時検討風速を入力" & Environment.NewLine()
				wStr = wStr & "　【入力可能範囲：0～40】"

			Case ctrl.Equals(Me.cmbTKS03_KaisyuuHoukou)
				wStr = "　<<回収方向>>" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　回収する方向を選択" & Environment.NewLine()
				wStr = wStr & "" & Environment.NewLine()
				wStr = wStr & "　(D)――>(E)　ドラム場からエンジン場に向かって回収" & Environment.NewLine()
				wStr = wStr & "　(D)<――(E)　エンジン場からドラム場に向かって回収"

		End Select

		' There is no Case Else and no early exit here, so an unlisted control always clears the
		' help box.
		Me.rtxtHelp.Text = wStr

	End Sub

#End Region

End Class
