' Resets the form's inputs after a confirmation prompt, writes context help for a given control
' into the rtxtHelp box, and fills every input with sample values from two test buttons.
' ClearAllInput runs three clear routines in turn, each covering its own area: the support-line
' selection, the gpbSG group and the gpbMSK group. Each of the four Help routines compares the
' control it receives against known fields with Equals and builds text for the first match; a
' control that matches nothing leaves the help box empty. Unit-dependent labels and ranges come
' from cfgFrmTMain.Default.TaniT at the moment each help routine runs, with True giving kN and
' False giving kgf.
Partial Public Class FrmTMain
    Inherits System.Windows.Forms.Form

    ''' <summary>入力値クリア</summary>
    Private Sub ClearAllInput()
        '全クリアしてよろしいですか？(Yes/No)
        If PLCMessage.Share.MSG_AllInputClear() <> DialogResult.Yes Then Exit Sub

        ' The confirmation above returns early on any answer other than Yes, so nothing is cleared
        ' on No or when the dialog is closed. Layout is suspended while the three areas are reset,
        ' and ResumeLayout(False) resumes without forcing an immediate layout pass for the pending
        ' changes.
        Me.SuspendLayout()
        Call ClearShijisenSelect()
        Call ClearSagyouji()
        Call ClearMaxSouteiKajyuuji()
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>支持線選定クリア</summary>
    Private Sub ClearShijisenSelect()
        ' The tab and the combos go back to their first tab or item rather than to no selection;
        ' only the two text boxes are emptied.
        tclShijiSen.SelectedIndex = 0
        cmbShijiWR.SelectedIndex = 0
        Me.txtWRDanseiKeisuu.Clear()
        cmbShijiPL.SelectedIndex = 0
        Me.txtShijisenAnzenritsu.Clear()
    End Sub
    ''' <summary>作業器柱(詳細)クリア</summary>
    Private Sub ClearSagyouji()
        ' Only direct children of gpbSG are visited, so a TextBox inside a nested panel within the
        ' group would keep its text; combo boxes, labels and other non-TextBox controls are left
        ' untouched.
        For Each ctrlTmp As Control In gpbSG.Controls
            If TypeOf (ctrlTmp) Is TextBox Then
                DirectCast(ctrlTmp, TextBox).Clear()
            End If
        Next

    End Sub

    ''' <summary>最大想定加重(詳細)クリア</summary>
    Private Sub ClearMaxSouteiKajyuuji()
        ' Same rule as ClearSagyouji, applied to gpbMSK: only TextBoxes that are immediate
        ' children of the group are cleared.
        For Each ctrlTmp As Control In gpbMSK.Controls
            If TypeOf (ctrlTmp) Is TextBox Then
                DirectCast(ctrlTmp, TextBox).Clear()
            End If
        Next
    End Sub

    ''' <summary>単位ヘルプ文言</summary>
    Private Sub HelpTani(ByVal ctrl As System.Windows.Forms.Control)
        ' Starts empty so that a control other than rdoSi or rdoCgs blanks the help box instead of
        ' leaving old text in it.
        Dim sHelpText As String = ""
        If ctrl.Equals(rdoSi) Then
            sHelpText = "　<<入力単位の切替>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　SI単位系 [kN]で入力を行う。"
        ElseIf ctrl.Equals(rdoCgs) Then
            sHelpText = "　<<入力単位の切替>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　CGS単位系 [kgf]で入力を行う。"
        End If

        ' Assigning Text replaces the whole content, which also drops any rich formatting left by
        ' the power-line help in HelpShijisenSelect.
        Me.rtxtHelp.Text = sHelpText

    End Sub

    ''' <summary>支持線選定ヘルプ文言</summary>
    Private Sub HelpShijisenSelect(ByVal ctrl As System.Windows.Forms.Control)
        ' Every branch except the power-line combo builds plain text and falls through to the
        ' single Text assignment at the end; an unmatched control gives an empty help box.
        Dim sHelpText As String = ""
        ' Both tab pages share one help text, so either page shows the same rope-or-power-line
        ' explanation.
        If (ctrl.Equals(tabShijiRope)) _
            OrElse (ctrl.Equals(tabShijiPL)) Then

            sHelpText = "　<<支持線(ロープ OR 電力線)の選択>>" + Environment.NewLine
            sHelpText = sHelpText & Environment.NewLine
            sHelpText = sHelpText + "　支持線のタイプを選択" + Environment.NewLine
            sHelpText = sHelpText & Environment.NewLine
            sHelpText = sHelpText + "　　ロープ、電力線"

        ElseIf (ctrl.Equals(cmbShijiWR)) Then

            sHelpText = "　<<支持線(ロープ)の選択>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　支持線(ロープ)を選択" + Environment.NewLine
            sHelpText = sHelpText & Environment.NewLine
            sHelpText = sHelpText + "　種　　　別" + Environment.NewLine
            sHelpText = sHelpText + "　線　種　別" + Environment.NewLine
            sHelpText = sHelpText + "　ロープ径　：[mm]" + Environment.NewLine
            sHelpText = sHelpText + "　上層素線径：[mm]" + Environment.NewLine
            sHelpText = sHelpText + "　断　面　積：[mm²]" + Environment.NewLine
            ' Only the breaking load unit varies with the setting: True shows [kN] and False shows
            ' [kgf]; the other rows use fixed units.
            If cfgFrmTMain.Default.TaniT = True Then
                sHelpText = sHelpText + "　切断荷重　：[kN]" + Environment.NewLine
            Else
                sHelpText = sHelpText + "　切断荷重　：[kgf]" + Environment.NewLine
            End If
            sHelpText = sHelpText + "　単位重量　：[kg/m]" + Environment.NewLine
            sHelpText = sHelpText & Environment.NewLine
            sHelpText = sHelpText + "　※追加等は、" + Environment.NewLine
            sHelpText = sHelpText + "　　「ツール」→「ワイヤ・ロープデータメンテナンス」" + Environment.NewLine
            sHelpText = sHelpText + "　　より可能"

        ElseIf (ctrl.Equals(cmbShijiPL)) Then

            ' The font held in f is applied to each raised run below, and Me.RtextDefaultFont is
            ' restored after it. Every superscript is therefore a pair of steps that set and then
            ' reset both SelectionCharOffset and SelectionFont.
            Dim f As Font = Cls.ClsMy.BekijyouFont

            ' This branch writes formatted text straight into rtxtHelp through SelectedText. Each
            ' assignment inserts at the caret with the current selection font and offset, which a
            ' plain Text assignment cannot carry.
            rtxtHelp.Clear()
            ' Resetting the offset after Clear keeps the heading from inheriting a raised baseline
            ' left over from an earlier call.
            rtxtHelp.SelectionCharOffset = 0

            rtxtHelp.SelectedText = "　<<支持線(電力線)の選択>>" & System.Environment.NewLine

            rtxtHelp.SelectedText = System.Environment.NewLine
            rtxtHelp.SelectedText = "　支持線(電力線)を選択" & System.Environment.NewLine

            rtxtHelp.SelectedText = System.Environment.NewLine

            rtxtHelp.SelectedText = "　種　　　別" & System.Environment.NewLine
            ' "[mm", a raised "2" and "]" render as mm² once the offset is reset. The order (set
            ' offset and font, insert, reset offset and font) must be kept, or the text that
            ' follows stays raised.
            rtxtHelp.SelectedText = "　サ　イ　ズ：[mm"
            rtxtHelp.SelectionCharOffset = 4
            rtxtHelp.SelectionFont = f
            rtxtHelp.SelectedText = "2"
            rtxtHelp.SelectionCharOffset = 0
            rtxtHelp.SelectionFont = Me.RtextDefaultFont
            rtxtHelp.SelectedText = "]" & System.Environment.NewLine

            ' The elastic modulus unit follows the unit setting; in the kN case the line also
            ' shows the equivalent [GPa].
            If cfgFrmTMain.Default.TaniT Then
                rtxtHelp.SelectedText = "　弾性係数　：[kN/mm"
                rtxtHelp.SelectionCharOffset = 4
                rtxtHelp.SelectionFont = f
                rtxtHelp.SelectedText = "2"
                rtxtHelp.SelectionCharOffset = 0
                rtxtHelp.SelectionFont = Me.RtextDefaultFont
                rtxtHelp.SelectedText = "]" & "又は[GPa]" & System.Environment.NewLine
            Else
                rtxtHelp.SelectedText = "　弾性係数　：[kgf/mm"
                rtxtHelp.SelectionCharOffset = 4
                rtxtHelp.SelectionFont = f
                rtxtHelp.SelectedText = "2"
                rtxtHelp.SelectionCharOffset = 0
                rtxtHelp.SelectionFont = Me.RtextDefaultFont
                rtxtHelp.SelectedText = "]" & System.Environment.NewLine
            End If


            ' This line has two raised runs: "[℃" followed by a raised "-1", then "]×10" followed
            ' by a raised "-6", so the coefficient reads per degree times ten to the minus six.
            rtxtHelp.SelectedText = "　線膨張係数：[℃"
            rtxtHelp.SelectionCharOffset = 4
            rtxtHelp.SelectionFont = f
            rtxtHelp.SelectedText = "-1"
            rtxtHelp.SelectionCharOffset = 0
            rtxtHelp.SelectionFont = Me.RtextDefaultFont
            rtxtHelp.SelectedText = "]×10"
            rtxtHelp.SelectionCharOffset = 4
            rtxtHelp.SelectionFont = f
            ' The line break is inserted inside the raised run here, and the offset and font are
            ' reset only afterwards, so the next row still starts at the normal baseline.
            rtxtHelp.SelectedText = "-6" & System.Environment.NewLine
            rtxtHelp.SelectionCharOffset = 0
            rtxtHelp.SelectionFont = Me.RtextDefaultFont

            rtxtHelp.SelectedText = "　合計断面積：[mm"
            rtxtHelp.SelectionCharOffset = 4
            rtxtHelp.SelectionFont = f
            rtxtHelp.SelectedText = "2"
            rtxtHelp.SelectionCharOffset = 0
            rtxtHelp.SelectionFont = Me.RtextDefaultFont
            rtxtHelp.SelectedText = "]" & System.Environment.NewLine

            rtxtHelp.SelectedText = "　直　　　径：[mm]" & System.Environment.NewLine

            rtxtHelp.SelectedText = "　重　　　量：[kg/m]" & System.Environment.NewLine

            If cfgFrmTMain.Default.TaniT Then
                rtxtHelp.SelectedText = "　張　　　力：[kN]" & System.Environment.NewLine
            Else
                rtxtHelp.SelectedText = "　張　　　力：[kgf]" & System.Environment.NewLine
            End If


            rtxtHelp.SelectedText = System.Environment.NewLine

            rtxtHelp.SelectedText = "　※追加等は、「ツール」→「電力線データメンテナンス」より可能。" & _
            System.Environment.NewLine

            ' Leaves before the closing Text assignment; reaching it would replace the formatted
            ' content with the still-empty sHelpText.
            Exit Sub

        ElseIf (ctrl.Equals(txtWRDanseiKeisuu)) Then
            sHelpText = "　<<弾性係数 E>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　弾性係数Eを入力" + Environment.NewLine
            ' The range depends on units: 10.00–300.00 under kN and 1.000–30.000 under kgf, a
            ' factor of ten apart.
            If cfgFrmTMain.Default.TaniT = True Then
                sHelpText = sHelpText + "　【入力可能範囲：10.00～300.00】"
            Else
                sHelpText = sHelpText + "　【入力可能範囲：1.000～30.000】"
            End If
        ElseIf (ctrl.Equals(txtShijisenAnzenritsu)) Then
            ' The heading and the reference lines depend on the tab currently selected, not on
            ' which control raised the help.
            Dim sType As String = ""
            Dim sReason As String = ""

            sType = ""
            sReason = ""

            ' Tab 0 means rope and adds the wire rope (2.7 or more) and fiber rope (5.0 or more)
            ' reference values. Any other index means power line and adds no reference lines, so
            ' the text ends with the range line's line break.
            If tclShijiSen.SelectedIndex() = 0 Then
                sType = "ロープ"
                sReason = ""
                sReason = sReason + "　ワイヤロープ参考値：2.7以上" + Environment.NewLine
                sReason = sReason + "　繊維ロープ参考値　：5.0以上"
            Else
                sType = "電力線"
                sReason = ""
            End If

            sHelpText = "　<<支持線(" + sType + ")の必要安全率 sf>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　支持線(" + sType + ")の必要安全率sfを入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：1.0～10.0】" + Environment.NewLine
            sHelpText = sHelpText + sReason

        End If

        Me.rtxtHelp.Text = sHelpText

    End Sub

    ''' <summary>作業器柱ヘルプ文言</summary>
    Private Sub HelpSagyouji(ByVal ctrl As System.Windows.Forms.Control)
        ' Each branch matches one text box in the gpbSG group; anything else yields an empty help
        ' box.
        Dim sHelpText As String = ""
        If (ctrl.Equals(txtSGTsurikinWeight)) Then

            sHelpText = "　<<吊金車重量>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　吊金車重量を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.0～30.0】"

        ElseIf (ctrl.Equals(txtSGTsurikinDanmenseki)) Then

            sHelpText = "　<<吊金車断面積>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　吊金車断面積を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.00～1.00】"

        ElseIf (ctrl.Equals(txtSGAvrTsurikinSpace)) Then

            sHelpText = "　<<平均吊金車間隔>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　平均吊金車間隔を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：1.0～100.0】"

        ElseIf (ctrl.Equals(txtSGMinEnsenTension)) Then

            sHelpText = "　<<最小延線張力>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　最小延線張力を入力" + Environment.NewLine
            ' Minimum stringing tension has the only unit-dependent range here: 0.00–10.00 under
            ' kN and 0–1000 under kgf.
            If cfgFrmTMain.Default.TaniT Then
                sHelpText = sHelpText + "　【入力可能範囲：0.00～10.00】"
            Else
                sHelpText = sHelpText + "　【入力可能範囲：0～1000】"
            End If

        ElseIf (ctrl.Equals(txtSGWind)) Then

            sHelpText = "　<<風　速>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　風速を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0～70】"

        ElseIf (ctrl.Equals(txtSGWidthRenketsuRopeTaniWeight)) Then

            sHelpText = "　<<横連結ロープ単位重量>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　横連結ロープ単位重量を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.000～3.000】"

        ElseIf (ctrl.Equals(txtSGWidthRenketsuRopeChokkei)) Then

            sHelpText = "　<<横連結ロープ直径>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　横連結ロープ直径を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.0～100.0】"

        ElseIf (ctrl.Equals(txtSGHeightRenketsuRopeTaniWeight)) Then

            sHelpText = "　<<縦連結ロープ単位重量>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　縦連結ロープ単位重量を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.000～3.000】" + Environment.NewLine
            ' Entries that may not apply tell the user to enter 0 rather than leave the box blank.
            sHelpText = sHelpText + "　必要がない場合は、0を入力"

        ElseIf (ctrl.Equals(txtSGHeightRenketsuRopeRealLength)) Then

            sHelpText = "　<<縦連結ロープ実長>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　縦連結ロープ実長を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.00～10.00】" + Environment.NewLine
            sHelpText = sHelpText + "　必要がない場合は、0を入力"

        ElseIf (ctrl.Equals(txtSGSaikaPlWrTaniWeight)) Then

            sHelpText = "　<<載荷電力線(ロープ)単位重量>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　載荷電力線(ロープ)単位重量を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.000～6.000】" + Environment.NewLine
            sHelpText = sHelpText + "　必要がない場合は、0を入力"

        ElseIf (ctrl.Equals(txtSGSaikaPlWrChokkei)) Then

            sHelpText = "　<<載荷電力線(ロープ)直径>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　載荷電力線(ロープ)直径を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.0～100.0】" + Environment.NewLine
            sHelpText = sHelpText + "　必要がない場合は、0を入力"

        End If

        Me.rtxtHelp.Text = sHelpText

    End Sub

    ''' <summary>最大想定加重ヘルプ文言</summary>
    Private Sub HelpMaxSouteiKajyuuji(ByVal ctrl As System.Windows.Forms.Control)
        ' Parallels HelpSagyouji for the gpbMSK text boxes, with the same ranges for the items the
        ' two groups share.
        Dim sHelpText As String = ""

        If (ctrl.Equals(txtMSKMaxSouteiTension)) Then

            sHelpText = "　<<最大想定荷重(Tmax)>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　最大想定荷重(Tmax)を入力" + Environment.NewLine
            ' The Tmax range is 1.00–90.00 under kN and 100–9000 under kgf.
            If cfgFrmTMain.Default.TaniT Then
                sHelpText = sHelpText + "　【入力可能範囲：1.00～90.00】"
            Else
                sHelpText = sHelpText + "　【入力可能範囲：100～9000】"
            End If

        ElseIf (ctrl.Equals(txtMSKWind)) Then

            sHelpText = "　<<風　速>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　風速を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0～70】"

        ElseIf (ctrl.Equals(txtMSKTsurikinWeight)) Then

            sHelpText = "　<<吊金車重量>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　吊金車重量を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.0～30.0】"

        ElseIf (ctrl.Equals(txtMSKTsurikinDanmenseki)) Then

            sHelpText = "　<<吊金車断面積>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　吊金車断面積を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.00～1.00】"

        ElseIf (ctrl.Equals(txtMSKAvrTsurikinSpace)) Then

            sHelpText = "　<<平均吊金車間隔>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　平均吊金車間隔を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：1.0～100.0】"

        ElseIf (ctrl.Equals(txtMSKWidthRenketsuRopeTaniWeight)) Then

            sHelpText = "　<<横連結ロープ単位重量>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　横連結ロープ単位重量を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.000～3.000】"

        ElseIf (ctrl.Equals(txtMSKWidthRenketsuRopeChokkei)) Then

            sHelpText = "　<<横連結ロープ直径>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　横連結ロープ直径を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.0～100.0】"

        ElseIf (ctrl.Equals(txtMSKHeightRenketsuRopeTaniWeight)) Then

            sHelpText = "　<<縦連結ロープ単位重量>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　縦連結ロープ単位重量を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.000～3.000】" + Environment.NewLine
            sHelpText = sHelpText + "　必要がない場合は、0を入力"

        ElseIf (ctrl.Equals(txtMSKHeightRenketsuRopeRealLength)) Then

            sHelpText = "　<<縦連結ロープ実長>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　縦連結ロープ実長を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.00～10.00】" + Environment.NewLine
            sHelpText = sHelpText + "　必要がない場合は、0を入力"

        ElseIf (ctrl.Equals(txtMSKSaikaPlWrTaniWeight)) Then

            sHelpText = "　<<載荷電力線(ロープ)単位重量>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　載荷電力線(ロープ)単位重量を入力" + Environment.NewLine
            ' Unlike the matching entry in HelpSagyouji, the loaded-line entries here carry no
            ' note about entering 0.
            sHelpText = sHelpText + "　【入力可能範囲：0.000～6.000】"

        ElseIf (ctrl.Equals(txtMSKSaikaPlWrChokkei)) Then

            sHelpText = "　<<載荷電力線(ロープ)直径>>" + Environment.NewLine
            sHelpText = sHelpText + Environment.NewLine
            sHelpText = sHelpText + "　載荷電力線(ロープ)直径を入力" + Environment.NewLine
            sHelpText = sHelpText + "　【入力可能範囲：0.0～100.0】"

        End If

        Me.rtxtHelp.Text = sHelpText

    End Sub


    ''' <summary>
    ''' One handler serves both sample buttons: the button decides the support-line tab and
    ''' selection, and then the same set of values fills both detail groups.
    ''' </summary>
    Private Sub btnTestInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles btnTestInputWR1.Click, btnTestInputPL1.Click

        ' DirectCast assumes the sender is a Button, which holds for the two buttons listed in
        ' Handles.
        Dim btnTmp As Button = DirectCast(sender, Button)
        If btnTmp.Equals(btnTestInputWR1) Then

            ' The tab is set first so the rope page is active; index 20 selects the 21st item in
            ' cmbShijiWR.
            Me.tclShijiSen.SelectedIndex = 0
            Me.txtWRDanseiKeisuu.Text = "10.000"
            Me.cmbShijiWR.SelectedIndex = 20

        ElseIf btnTmp.Equals(btnTestInputPL1) Then

            Me.tclShijiSen.SelectedIndex = 1
            ' The power-line sample selects the item at index 90, the 91st entry in cmbShijiPL; no
            ' elastic modulus is entered in this case.
            Me.cmbShijiPL.SelectedIndex = 90

        End If

        ' 2.7 matches the wire rope reference value shown by HelpShijisenSelect and lies within
        ' its 1.0–10.0 range; this value and all below are set for both buttons.
        Me.txtShijisenAnzenritsu.Text = "2.7"

        Me.txtSGTsurikinWeight.Text = "0.5"
        Me.txtSGTsurikinDanmenseki.Text = "0.20"
        Me.txtSGAvrTsurikinSpace.Text = "30.0"
        ' The sample strings are not converted by the unit setting; 1000 is the top of the kgf
        ' range 0–1000 that HelpSagyouji quotes for this box.
        Me.txtSGMinEnsenTension.Text = "1000"
        Me.txtSGWind.Text = "20"
        Me.txtSGWidthRenketsuRopeTaniWeight.Text = "0.800"
        Me.txtSGWidthRenketsuRopeChokkei.Text = "12.0"
        Me.txtSGHeightRenketsuRopeTaniWeight.Text = "0.700"
        Me.txtSGHeightRenketsuRopeRealLength.Text = "2.00"
        Me.txtSGSaikaPlWrTaniWeight.Text = "0.900"
        Me.txtSGSaikaPlWrChokkei.Text = "15.0"

        ' Likewise, 7000 falls inside the kgf Tmax range 100–9000 quoted by HelpMaxSouteiKajyuuji.
        Me.txtMSKMaxSouteiTension.Text = "7000"
        Me.txtMSKWind.Text = "25"
        Me.txtMSKTsurikinWeight.Text = "0.5"
        Me.txtMSKTsurikinDanmenseki.Text = "0.20"
        Me.txtMSKAvrTsurikinSpace.Text = "30.0"
        Me.txtMSKWidthRenketsuRopeTaniWeight.Text = "0.800"
        Me.txtMSKWidthRenketsuRopeChokkei.Text = "12.0"
        Me.txtMSKHeightRenketsuRopeTaniWeight.Text = "0.700"
        Me.txtMSKHeightRenketsuRopeRealLength.Text = "2.00"
        Me.txtMSKSaikaPlWrTaniWeight.Text = "0.900"
        Me.txtMSKSaikaPlWrChokkei.Text = "15.0"

    End Sub

End Class
