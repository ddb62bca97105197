' Resets input controls, opens the condition-picture and reference-picture dialogs, and fills the
' shared help box rtxtHelp with guidance for whichever input the user has selected. Each help
' method compares the passed control (or grid cell) against specific form fields, builds a
' multi-line string by concatenation, and assigns it to rtxtHelp.Text at the end. A control that
' matches no branch therefore clears the help box. Much of the text depends on other form state
' read at call time: the rdoSi radio button picks SI or CGS input ranges, and the rope/power-line
' type combo boxes' SelectedIndex picks the wording. The picture-opening method reads shared
' instance properties on the dialog classes so that it reuses an open window instead of showing a
' second copy.
Partial Public Class FrmRMain
    Inherits System.Windows.Forms.Form

#Region " メソッド "

#Region " コントロールの値を消去(S03起動先) "

    ''' <summary>
    ''' コントロールの値を消去(S03起動先)
    ''' </summary>
    ''' <param name="topCtrl">起点コントロール</param>
    ''' <remarks></remarks>
    Private Sub ClearS03(ByVal topCtrl As Control)
        'コントロールに値を消去
        For Each item As Control In topCtrl.Controls
            ' Only the direct children of topCtrl are visited, with no recursion. Text boxes or
            ' combo boxes inside a panel or group box nested under topCtrl keep their values.
            If TypeOf item Is TextBox Then
                DirectCast(item, TextBox).Clear()

            ElseIf TypeOf item Is ComboBox Then
                ' This resets the selection to the first item. Each combo box directly under
                ' topCtrl must hold at least one item, because setting SelectedIndex to 0 on an
                ' empty list throws ArgumentOutOfRangeException.
                DirectCast(item, ComboBox).SelectedIndex = 0

            End If
        Next

    End Sub

#End Region

#End Region

#Region "イベント処理"

#Region " 状況図、参考図選択時イベント "

    ''' <summary>
    ''' 状況図、参考図選択時イベント
    ''' </summary>
    ''' <param name="ctrl">状況図、参考図選択ボタン</param>
    ''' <remarks></remarks>
    Private Sub OpenShowPicture(ByVal ctrl As Control)
        ' Only these two buttons are handled. Any other control passed in does nothing.
        If ctrl.Equals(Me.btnJyoukenZu01) Then
            ' The shared IstDlgJyoukenzu property is read as the currently open instance. The
            ' IsDisposed test matters because a closed form can still be referenced here. In that
            ' case a new dialog is created instead of selecting a dead one.
            If DlgRMainJyoukenzu.IstDlgJyoukenzu IsNot Nothing AndAlso _
                Not (DlgRMainJyoukenzu.IstDlgJyoukenzu.IsDisposed) Then
                '二重起動チェック
                DlgRMainJyoukenzu.IstDlgJyoukenzu.Select()
                ' Leaving here after Select means the existing window only gets focus. Its
                ' contents are not refreshed.
                Exit Sub
            End If
            Dim dlg01 As New DlgRMainJyoukenzu()
            Try
                ' Show(Me) opens the dialog modelessly with this form as owner, so the main form
                ' stays usable. Any exception while showing is swallowed, and the user sees no
                ' error.
                dlg01.Show(Me)
            Catch ex As Exception

            End Try

        ElseIf ctrl.Equals(Me.btnSankouzu01) Then
            ' This is the same single-instance check as for the condition picture, using the
            ' reference dialog's own shared IstDlgSankouzu property.
            If DlgRMainSankouzu.IstDlgSankouzu IsNot Nothing AndAlso _
                Not (DlgRMainSankouzu.IstDlgSankouzu.IsDisposed) Then
                '二重起動チェック
                DlgRMainSankouzu.IstDlgSankouzu.Select()
                Exit Sub
            End If

            ' The reference dialog receives the selected tab index of tclJyoutaiSettei, captured
            ' when it is created. The existing-window path above does not pass a new index to a
            ' dialog that is already open.
            Dim dlg02 As New DlgRMainSankouzu(Me.tclJyoutaiSettei.SelectedIndex)
            Try
                dlg02.Show(Me)
            Catch ex As Exception

            End Try

        End If
    End Sub

#End Region


#Region " 入力単位の切替ににおけるヘルプ表示 "

    ''' <summary>
    ''' 入力単位の切替ににおけるヘルプ表示
    ''' </summary>
    ''' <param name="ctrl">対象となるコントロール</param>
    ''' <remarks></remarks>
    Private Sub HelpTani(ByVal ctrl As Control)
        ' strHelp starts empty. If ctrl is neither unit radio button, the help box is cleared
        ' rather than left unchanged.
        Dim strHelp As String = ""
        If ctrl.Equals(Me.rdoSi) Then
            'SI単位系選択時
            strHelp = "　<<入力単位の切替>>" & Environment.NewLine
            strHelp &= Environment.NewLine
            strHelp &= "　SI単位系 [kN]で入力を行う。"

        ElseIf ctrl.Equals(Me.rdoCgs) Then
            'CGS単位系選択時
            strHelp = "　<<入力単位の切替>>" & Environment.NewLine
            strHelp &= Environment.NewLine
            strHelp &= "　CGS単位系 [kgf]で入力を行う。"
        End If

        ' The text is assigned unconditionally, so every call replaces whatever help was shown
        ' before.
        Me.rtxtHelp.Text = strHelp
    End Sub

#End Region

#Region " 各種寸法②、③における選択時のヘルプ表示 "

    ''' <summary>
    ''' 各種寸法②の選択時のヘルプ表示
    ''' </summary>
    ''' <param name="ctrl">対象コントロール</param>
    ''' <remarks></remarks>
    Private Sub HelpS01(ByVal ctrl As Control)
        ' The result is empty unless ctrl is one of the two dimension combo boxes handled below.
        Dim strHelp As String = ""
        ' The listed arm choices are fixed text. They are not read from the combo box items, so
        ' changing those items needs a matching edit here.
        If ctrl.Equals(Me.cmbS01EnsenArm) Then
            '延線使用アーム変更時
            '--ヘルプ本文作成
            strHelp = "　<<延線使用アーム>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　延線使用アームを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　　GW（地線）アーム" & Environment.NewLine
            strHelp &= "　　C1（上線）アーム" & Environment.NewLine
            strHelp &= "　　C2（中線）アーム" & Environment.NewLine
            strHelp &= "　　C3（下線）アーム"

        ElseIf ctrl.Equals(Me.cmbS01ShijitenKouteisa) Then
            '支持点高低差変更時
            strHelp = "　<<支持点高低差>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　支持点高低差設定条件を選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　　GW,C1,C2(各支持点高低差)=C3(支持点高低差)" & Environment.NewLine
            strHelp &= "　　各相単位でアーム間隔より補正"

        End If

        ' Any other control yields an empty string, which clears rtxtHelp.
        Me.rtxtHelp.Text = strHelp
    End Sub

    ''' <summary>
    ''' 各種寸法③表示時のヘルプ表示
    ''' </summary>
    ''' <param name="e">選択したセル位置</param>
    ''' <remarks></remarks>
    Private Sub HelpS01Jyuudan(ByVal e As DataGridViewCellEventArgs)
        ' Help is built only for the c(m) and δ(m) columns. A click in any other column clears the
        ' help box. e.RowIndex must be a data row, because Rows(e.RowIndex) is read in both
        ' branches.
        Dim strHelp As String = ""

        'ヘルプは、数値入力列をクリック場所に対してのみ
        If Me.dgvS01.Columns(e.ColumnIndex) Is Me.dgvS01.Columns("c(m)") Then
            '障害物高低差c選択時
            '--ヘルプ本文作成
            strHelp = "　<<障害物との高低差>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　c：両側の鉄塔支持点を結んだ線と障害物との高低差を入力" & Environment.NewLine
            '入力可能範囲.ReadOnlyプロパティを利用し，Trueなら表示なし
            If Not Me.dgvS01.Rows(e.RowIndex).Cells("c(m)").ReadOnly Then
                ' The range line is shown only when the cell is editable. A read-only c cell gets
                ' the description alone.
                strHelp &= "　 　【入力可能範囲：0.2～1000】"
            End If

        ElseIf dgvS01.Columns(e.ColumnIndex) Is Me.dgvS01.Columns("δ(m)") Then
            '障害物変動幅δ選択時
            '--ヘルプ本文作成
            strHelp = "　<<障害物との変動幅>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　δ：障害物と電線との変動幅(制限離隔距離)を入力" & Environment.NewLine
            ' The δ range is shown only when δ is editable and the same row's c cell has text.
            ' Cell.Value must be non-null here, because ToString is called on it before
            ' IsNullOrEmpty runs.
            If Not Me.dgvS01.Rows(e.RowIndex).Cells("δ(m)").ReadOnly AndAlso _
                Not String.IsNullOrEmpty(Me.dgvS01.Rows(e.RowIndex).Cells("c(m)").Value.ToString) Then
                '障害物高低差cカラムにてし，cの値が存在すればカラムの値を基に変動幅に設定可能な値を表示
                Dim calHi As Decimal = Convert.ToDecimal(Me.dgvS01.Rows(e.RowIndex).Cells("c(m)").Value.ToString) - 0.1D
                '0.1減じ，100.0より大きいならcに応じた範囲表記を行い、それ以下なら0.1～100.0のまま
                If calHi > 100 Then
                    ' The upper bound is c minus 0.1, capped at 100.0. For example, c = 5.0 gives
                    ' calHi 4.9 and the text 0.1～4.9, while c = 150 gives 149.9, which is over
                    ' 100, so 0.1～100.0 is shown. The c text must parse as a decimal, or
                    ' Convert.ToDecimal throws.
                    strHelp &= "　　　【入力可能範囲：0.1～100.0】"
                Else
                    ' ToString("0.0") keeps one decimal place. For example, c = 2.34 gives calHi
                    ' 2.24, which is displayed as 2.2.
                    strHelp &= "　　　【入力可能範囲：0.1～" & calHi.ToString("0.0") & "】"
                End If
            End If
        End If

        ' strHelp remains empty for columns other than c and δ.
        Me.rtxtHelp.Text = strHelp
    End Sub

    ''' <summary>
    ''' 状態(吊金車展開時、延線時、吊金車回収時)の選択におけるヘルプ表示
    ''' </summary>
    ''' <param name="ctrl">対象とするコントロール</param>
    ''' <remarks></remarks>
    Private Sub HelpJS(ByVal ctrl As Control)
        ' The same fixed text is produced on every call, whichever state control is passed in.
        Dim strHelp As String = ""

        '--ヘルプ本文作成
        strHelp = "　<<状態(吊金車展開時、延線時、吊金車回収時)の選択>>" & Environment.NewLine
        strHelp &= "" & Environment.NewLine
        strHelp &= "　検討を行う状態を選択" & Environment.NewLine
        strHelp &= "" & Environment.NewLine

        strHelp &= "　　吊金車展開時" & Environment.NewLine
        strHelp &= "　　延線時(引き抜き時)" & Environment.NewLine
        strHelp &= "　　吊金車回収時"

        ' This overwrites any previous help with the three state choices.
        Me.rtxtHelp.Text = strHelp
    End Sub

    ''' <summary>
    ''' 吊金車展開時(現地状態)のヘルプ表示
    ''' </summary>
    ''' <param name="ctrl">対象となるコントロール</param>
    ''' <remarks></remarks>
    Private Sub HelpTTS02(ByVal ctrl As Control)
        Dim strHelp As String = ""
        ' The branches are tested in order against specific fields. The wording for the later
        ' support-line fields depends on cmbTTS02_ShijiRD, where index 0 means rope and 1 means
        ' power line.
        If ctrl.Equals(Me.cmbTTS02_ShijiRD) Then
            '支持線のタイプ選択時
            '--ヘルプ本文作成
            strHelp = "　<<支持線のタイプ(ロープ、電力線)の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　支持線のタイプを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　　ロープ、電力線"

        ElseIf ctrl.Equals(Me.cmbTTS02_Shiji) Then
            '支持線選択時
            Dim retSzi As String = ""
            Dim retSzi2 As String = ""
            '--ヘルプ本文作成
            '--支持線選択
            Select Case Me.cmbTTS02_ShijiRD.SelectedIndex
                ' Index 0 (rope) points the user to the wire/rope data maintenance tool, and index
                ' 1 points to the power-line data maintenance tool.
                Case 0
                    retSzi = "ロープ"
                    retSzi2 = "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"

                Case 1
                    retSzi = "電力線"
                    retSzi2 = "　※追加等は、「ツール」→「電力線データメンテナンス」より可能"
                ' For any other index, such as -1 when nothing is selected, both labels stay
                ' empty. The heading then reads 支持線() and the final line is blank.
                Case Else

            End Select

            strHelp = "　<<支持線(" & retSzi & ")の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　支持線(" & retSzi & ")を選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= retSzi2

        ElseIf ctrl.Equals(Me.txtTTS02_ShijiDanseiKeisuu) Then
            '支持線選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            ' The elastic-coefficient help splits on line type. For rope, the range depends on the
            ' unit system: 10.00～300.00 when rdoSi is checked, otherwise 1.000～30.000.
            Select Case Me.cmbTTS02_ShijiRD.SelectedIndex
                Case 0
                    '支持線(ロープ)選択時
                    '--ヘルプ本文作成
                    strHelp = "　<<支持線(ロープ)の弾性係数>>" & Environment.NewLine
                    strHelp &= "" & Environment.NewLine

                    strHelp &= "　支持線(ロープ)の弾性係数を入力" & Environment.NewLine
                    If Me.rdoSi.Checked Then
                        strHelp &= "　【入力可能範囲：10.00～300.00】"
                    Else
                        strHelp &= "　【入力可能範囲：1.000～30.000】"
                    End If
                ' For a power line, no range is shown because the coefficient comes from
                ' registered data. The text directs edits to the maintenance tool.
                Case 1
                    '支持線(電力線)選択時
                    '--ヘルプ本文作成
                    strHelp = "　<<支持線(電力線)の弾性係数>>" & Environment.NewLine
                    strHelp &= "" & Environment.NewLine

                    strHelp &= "　支持線(電力線)の弾性係数" & Environment.NewLine
                    strHelp &= "" & Environment.NewLine

                    strHelp &= "　※電力線の弾性係数は登録データを表示中" & Environment.NewLine
                    strHelp &= "　　変更は、「ツール」→「電力線データメンテナンス」より可能"
            End Select

        ElseIf ctrl.Equals(Me.txtTTS02_ShijiTensionZoukaritsu) Then
            '支持線張力増加率選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            ' With no Case Else, an index other than 0 or 1 leaves retSzi empty and yields a
            ' heading with empty parentheses. The range line stays 0.000～1.000 either way.
            Select Case Me.cmbTTS02_ShijiRD.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                Case 1
                    retSzi = "電力線"
            End Select
            strHelp = "　<<支持線(" & retSzi & ")の張力増加率>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　支持線(" & retSzi & ")の張力増加率を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0.000～1.000】"

        ElseIf ctrl.Equals(Me.cmbTTS02_HuzokuRDN) Then
            '--ヘルプ本文作成
            strHelp = "　<<付属線のタイプ(ロープ、電力線、無し)の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　付属線のタイプを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            ' This is the only type list in this method with a third option, 無し (none). The
            ' branches below treat SelectedIndex 2 of cmbTTS02_HuzokuRDN as that option.
            strHelp &= "　　ロープ、電力線、無し"

        ElseIf ctrl.Equals(Me.cmbTTS02_Huzoku) Then
            '付属線選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            Dim retSzi2 As String = ""
            '支持線選択
            Select Case Me.cmbTTS02_HuzokuRDN.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                    retSzi2 = "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"
                Case 1
                    retSzi = "電力線"
                    retSzi2 = "　※追加等は、「ツール」→「電力線データメンテナンス」より可能"
                Case 2
                    ' When the accessory line is set to none, the method returns before assigning
                    ' rtxtHelp. The previously displayed help text remains visible instead of
                    ' being cleared.
                    Exit Sub
            End Select

            strHelp = "　<<付属線(" & retSzi & ")の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　付属線(" & retSzi & ")を選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= retSzi2

        ElseIf ctrl.Equals(Me.txtTTS02_HuzokuIniTension) Then
            '付属線初期張力選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            Select Case Me.cmbTTS02_HuzokuRDN.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                Case 1
                    retSzi = "電力線"
                Case 2
                    ' As with the selection branch, choosing none exits early and leaves the old
                    ' help text on screen.
                    Exit Sub
            End Select
            strHelp = "　<<付属線(" & retSzi & ")の初期張力>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　付属線(" & retSzi & ")の初期張力を入力" & Environment.NewLine
            ' The initial-tension range follows the unit radio: 0.01～10.00 in SI, or 1～1000
            ' otherwise.
            If Me.rdoSi.Checked Then
                strHelp &= "　【入力可能範囲：0.01～10.00】"
            Else
                strHelp &= "　【入力可能範囲：1～1000】"
            End If

        ElseIf ctrl.Equals(Me.txtTTS02_HuzokuTensionZoukaritsu) Then
            '付属線張力増加率選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            Select Case Me.cmbTTS02_HuzokuRDN.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                Case 1
                    retSzi = "電力線"
                Case 2
                    ' The none option again exits early without touching rtxtHelp.
                    Exit Sub
            End Select
            strHelp = "　<<付属線(" & retSzi & ")の張力増加率>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　付属線(" & retSzi & ")の張力増加率を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0.000～1.000】"

        ElseIf ctrl.Equals(Me.cmbTTS02_RenketsuRope) Then
            '連結ロープ選択時
            '--ヘルプ本文作成
            strHelp = "　<<連結ロープの選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　連結ロープを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"


        ElseIf ctrl.Equals(Me.txtTTS02_RenketsuRopeIniTension) Then
            '連結ロープ初期張力選択時
            '--ヘルプ本文作成
            strHelp = "　<<連結ロープの初期張力>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　連結ロープの初期張力を入力" & Environment.NewLine
            ' The connecting-rope initial tension uses the same unit-dependent ranges as the
            ' accessory line: 0.01～10.00 in SI, 1～1000 otherwise.
            If Me.rdoSi.Checked Then
                strHelp &= "　【入力可能範囲：0.01～10.00】"
            Else
                strHelp &= "　【入力可能範囲：1～1000】"
            End If

        ElseIf ctrl.Equals(Me.txtTTS02_RenketsuRopeTensionZoukaritsu) Then
            '連結ロープ張力増加率選択時
            '--ヘルプ本文作成
            strHelp = "　<<連結ロープの張力増加率>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　連結ロープの張力増加率を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0.000～1.000】"

        End If

        ' Reached only when no branch exited early. A control that matches none of the branches
        ' clears the help box.
        Me.rtxtHelp.Text = strHelp
    End Sub

    ''' <summary>
    ''' 吊金車展開時(吊金車)選択時のヘルプ表示
    ''' </summary>
    ''' <param name="ctrl">対象コントロール</param>
    ''' <remarks></remarks>
    Private Sub HelpTTS03(ByVal ctrl As Control)
        Dim strHelp As String = ""

        ' Ranges in this method are fixed and do not depend on rdoSi, except the maximum
        ' support-point tension below.
        If ctrl.Equals(Me.txtTTS03_SentanWeight) Then
            '先端の重量(自走機、ヨーク等)
            '--ヘルプ本文作成
            strHelp = "　<<先端の重量(自走機、ヨーク等)>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　先端の重量(自走機、ヨーク等)を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0～99】"

        ElseIf ctrl.Equals(Me.txtTTS03_SentanWeightOther) Then
            '先端の重量(その他)選択時
            '--ヘルプ本文作成
            strHelp = "　<<先端の重量(その他)>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　先端の重量(その他)を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0～99】"

        ElseIf ctrl.Equals(Me.txtTTS03_TsuriWeight) Then
            '吊金車重量
            '--ヘルプ本文作成
            strHelp = "　<<吊金車重量>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　吊金車の重量を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：1.00～10.00】"

        ElseIf ctrl.Equals(Me.txtTTS03_TsuriDanmenseki) Then
            '吊金車断面積
            '--ヘルプ本文作成
            strHelp = "　<<吊金車断面積>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　吊金車の断面積を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0.00～4.00】"

        ElseIf ctrl.Equals(Me.txtTTS03_TsuriSpace) Then
            '吊金車間隔
            '--ヘルプ本文作成
            strHelp = "　<<吊金車間隔>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　吊金車の設置間隔を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：1～50】"

        ElseIf ctrl.Equals(Me.txtTTS03_ShijikiWeight) Then
            '支持器(金車)重量
            '--ヘルプ本文作成
            strHelp = "　<<支持器(金車)重量>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　支持器(金車)の重量を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：1.00～100.00】"

        ElseIf ctrl.Equals(Me.txtTTS03_MaxShijiTenTension) Then
            '最大支持点張力選択時
            '--ヘルプ本文作成
            strHelp = "　<<最大支持点張力>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　最大支持点張力を入力" & Environment.NewLine
            ' In SI the range is 1.00～150.00, otherwise 100～15000.
            If Me.rdoSi.Checked Then
                strHelp &= "　【入力可能範囲：1.00～150.00】"
            Else
                strHelp &= "　【入力可能範囲：100～15000】"
            End If

        ElseIf ctrl.Equals(Me.txtTTS03_SGWind) Then
            '作業時検討風速選択時
            strHelp = "　<<作業時検討風速>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　作業時検討風速を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0～40】"
        ElseIf ctrl.Equals(Me.cmbTTS03_TenkaiHoukou) Then
            '展開方向選択時
            '--ヘルプ本文作成
            strHelp = "　<<展開方向>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　展開する方向を選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            ' The two lines describe the deployment-direction choices in the same arrow notation
            ' used for (D) and (E). They are fixed text, not read from the combo box.
            strHelp &= "　(D)――>(E)　ドラム場からエンジン場に向かって展開" & Environment.NewLine
            strHelp &= "　(D)<――(E)　エンジン場からドラム場に向かって展開"
        End If

        ' Any control not listed above clears the help box.
        Me.rtxtHelp.Text = strHelp
    End Sub

    ''' <summary>
    ''' 延線時(引き抜き時)のヘルプ表示
    ''' </summary>
    ''' <param name="ctrl">対象となるコントロール</param>
    ''' <remarks></remarks>
    Private Sub HelpENS02(ByVal ctrl As Control)
        Dim strHelp As String = ""
        ' This mirrors HelpTTS02 for the stringing state, using the ENS02 controls. Its wording
        ' depends on cmbENS02_ShijiRD, cmbENS02_TsukeRD and cmbENS02_HikiRD.
        If ctrl.Equals(Me.cmbENS02_ShijiRD) Then
            '支持線のタイプ選択時
            '--ヘルプ本文作成
            strHelp = "　<<支持線のタイプ(ロープ、電力線)の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　支持線のタイプを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　　ロープ、電力線"

        ElseIf ctrl.Equals(Me.cmbENS02_Shiji) Then
            '支持線選択時
            Dim retSzi As String = ""
            Dim retSzi2 As String = ""
            '--ヘルプ本文作成
            '--支持線選択
            Select Case Me.cmbENS02_ShijiRD.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                    retSzi2 = "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"
                Case 1
                    retSzi = "電力線"
                    retSzi2 = "　※追加等は、「ツール」→「電力線データメンテナンス」より可能"
                ' An index other than 0 or 1 leaves both labels empty, giving a heading with empty
                ' parentheses and a blank last line.
                Case Else

            End Select

            strHelp = "　<<支持線(" & retSzi & ")の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　支持線(" & retSzi & ")を選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= retSzi2

        ElseIf ctrl.Equals(Me.txtENS02_ShijiDanseiKeisuu) Then
            '支持線選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            Select Case Me.cmbENS02_ShijiRD.SelectedIndex
                Case 0
                    '支持線(ロープ)選択時
                    '--ヘルプ本文作成
                    strHelp = "　<<支持線(ロープ)の弾性係数>>" & Environment.NewLine
                    strHelp &= "" & Environment.NewLine

                    strHelp &= "　支持線(ロープ)の弾性係数を入力" & Environment.NewLine
                    ' The rope elastic-coefficient range switches with the unit radio, as in the
                    ' deployment state: 10.00～300.00 in SI, otherwise 1.000～30.000.
                    If Me.rdoSi.Checked Then
                        strHelp &= "　【入力可能範囲：10.00～300.00】"
                    Else
                        strHelp &= "　【入力可能範囲：1.000～30.000】"
                    End If
                Case 1
                    '支持線(電力線)選択時
                    '--ヘルプ本文作成
                    strHelp = "　<<支持線(電力線)の弾性係数>>" & Environment.NewLine
                    strHelp &= "" & Environment.NewLine

                    strHelp &= "　支持線(電力線)の弾性係数" & Environment.NewLine
                    strHelp &= "" & Environment.NewLine

                    strHelp &= "　※電力線の弾性係数は登録データを表示中" & Environment.NewLine
                    strHelp &= "　　変更は、「ツール」→「電力線データメンテナンス」より可能"
            End Select

        ElseIf ctrl.Equals(Me.txtENS02_ShijiTensionZoukaritsu) Then
            '支持線張力増加率選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            Select Case Me.cmbENS02_ShijiRD.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                Case 1
                    retSzi = "電力線"
            End Select
            strHelp = "　<<支持線(" & retSzi & ")の張力増加率>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　支持線(" & retSzi & ")の張力増加率を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0.000～1.000】"

        ElseIf ctrl.Equals(Me.cmbENS02_TsukeRD) Then
            '付け線のタイプ(ロープ、電力線)選択時
            '--ヘルプ本文作成
            strHelp = "　<<付け線のタイプ(ロープ、電力線)の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　付け線のタイプを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　　ロープ、電力線"

        ElseIf ctrl.Equals(Me.cmbENS02_Tsuke) Then
            '付け線選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            Dim retSzi2 As String = ""
            '支持線選択
            Select Case Me.cmbENS02_TsukeRD.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                    retSzi2 = "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"
                Case 1
                    retSzi = "電力線"
                    retSzi2 = "　※追加等は、「ツール」→「電力線データメンテナンス」より可能"
            End Select

            strHelp = "　<<付け線(" & retSzi & ")の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　付け線(" & retSzi & ")を選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= retSzi2

        ElseIf ctrl.Equals(Me.txtENS02_TsukeIniTension) Then
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            Select Case Me.cmbENS02_TsukeRD.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                Case 1
                    retSzi = "電力線"
                ' Index 2 exits before rtxtHelp is assigned, so whatever help was shown before
                ' stays on screen.
                Case 2
                    Exit Sub
            End Select
            strHelp = "　<<付け線(" & retSzi & ")の初期張力>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　付け線(" & retSzi & ")の初期張力を入力" & Environment.NewLine
            ' The attached-line initial tension uses 0.01～10.00 in SI and 1～1000 otherwise.
            If Me.rdoSi.Checked Then
                strHelp &= "　【入力可能範囲：0.01～10.00】"
            Else
                strHelp &= "　【入力可能範囲：1～1000】"
            End If

        ElseIf ctrl.Equals(Me.txtENS02_TsukeTensionZoukaritsu) Then
            '付け線張力増加率選択時
            '--ヘルプ本文作成
            Dim retSzi As String = ""
            Select Case Me.cmbENS02_TsukeRD.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                Case 1
                    retSzi = "電力線"
            End Select
            strHelp = "　<<付け線(" & retSzi & ")の張力増加率>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　付け線(" & retSzi & ")の張力増加率を入力" & Environment.NewLine
            strHelp &= "　【入力可能範囲：0.000～1.000】"

        ElseIf ctrl.Equals(Me.cmbENS02_RenketsuRopeRN) Then
            '連結ロープ選択時
            '--ヘルプ本文作成
            strHelp = "　<<連結ロープのタイプ(ロープ、無し)の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　連結ロープのタイプを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　　ロープ、無し"

        ElseIf ctrl.Equals(Me.cmbENS02_RenketsuRope) Then
            '連結ロープ選択時
            '--ヘルプ本文作成
            strHelp = "　<<連結ロープの選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine

            strHelp &= "　連結ロープを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"

        ElseIf ctrl.Equals(Me.cmbENS02_HikiRD) Then
            '--ヘルプ本文作成
            strHelp = "　<<引き線のタイプ(ロープ、電力線)の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　引き線のタイプを選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　　ロープ、電力線"

        ElseIf ctrl.Equals(Me.cmbENS02_Hiki) Then
            Dim retSzi As String
            Dim retSzi2 As String
            '--ヘルプ本文作成
            '引き線選択
            Select Case Me.cmbENS02_HikiRD.SelectedIndex
                Case 0
                    retSzi = "ロープ"
                    retSzi2 = "　※追加等は、「ツール」→「ワイヤ・ロープデータメンテナンス」より可能"
                Case 1
                    retSzi = "電力線"
                    retSzi2 = "　※追加等は、「ツール」→「電力線データメンテナンス」より可能"
                Case Else
                    retSzi = ""
                    retSzi2 = ""
            End Select

            strHelp = "　<<引き線(" & retSzi & ")の選択>>" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= "　引き線(" & retSzi & ")を選択" & Environment.NewLine
            strHelp &= "" & Environment.NewLine
            strHelp &= retSzi2
        End If

        ' This assignment also runs when no branch matched, which clears the help box. Only the
        ' early Exit Sub above skips it.
        Me.rtxtHelp.Text = strHelp
    End Sub
#End Region

#End Region

End Class
