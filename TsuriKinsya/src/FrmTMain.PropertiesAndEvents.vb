' Holds the startup, event wiring and display logic of the FrmTMain form. The constructor loads
' the wire-rope and power-line tables, and the Load handler then binds them to the combo boxes and
' applies the saved unit system. The SI and CGS radio buttons route through TaniTrans and
' TaniSettings, which clear the unit-dependent inputs, relabel units and refresh the grid rows
' through WireRopeViewChange and PowerLineViewChange. Each radio button's Tag records whether its
' unit system is the one currently applied, and both the click handler and TaniTrans read it.
' Closing from the system menu closes FrmTop.IstFrmTop rather than this form directly.
Imports Gslsn08.Win.Forms
Imports Cls
Imports PLCMessage.Share

Partial Public Class FrmTMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TaniSettings switches this label's text between [kN] and [kgf] as the unit system changes.
    ''' </summary>
    Private WithEvents lblMaxSouteiKajyuuTani As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows help on Enter and is range-checked by CheckInputScopeShijisen on Leave.
    ''' </summary>
    Private WithEvents txtShijisenAnzenritsu As TextBox_Cust
    Private WithEvents gpb01 As System.Windows.Forms.GroupBox
    Private WithEvents tspPowerLineMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents lblShijisenAnzenritsuName As System.Windows.Forms.Label

#Region " プロパティ"

    ''' <summary>
    ''' Returns the instance the constructor stored, so it refers to the most recently constructed
    ''' FrmTMain.
    ''' </summary>
    Public Shared ReadOnly Property IstFrmTMain() As FrmTMain
        Get
            Return _IstFrmTMain
        End Get
    End Property

    '================================================================================
    ' 単位体系
    ' [戻り値]  = True:SI単位系 / False:CGS単位系
    '================================================================================
    Public ReadOnly Property IsInputTani() As Boolean
        Get
            ' Mirrors the radio state, which TaniSettings keeps in step with
            ' cfgFrmTMain.Default.TaniT.
            Return rdoSi.Checked
        End Get
    End Property

    ''' <summary>
    ''' Holds the rtxtHelp font captured in the constructor.
    ''' </summary>
    Private ReadOnly Property RtextDefaultFont() As Drawing.Font
        Get
            Return _RtxtDefaultFont
        End Get
    End Property

    ' トップ画面のインスタンス
    ' 初期処理中用フラグ
    Private _FlagLoading As Boolean = False
    ' メインメニュータイトル
    Private _FormTitle As String
    ' 入力データ保持用
    Public ReadOnly Property InputValueData() As ClsDataTandoku
        Get
            Return _InputValueData
        End Get
    End Property
    ' 更新後データ保持用
    Public ReadOnly Property IstCalcT() As ClsCalcT
        Get
            Return _IstCalcT
        End Get
    End Property

    ''' <summary>
    ''' Initialised to an empty string.
    ''' </summary>
    Public ReadOnly Property LoadFilePath() As String
        Get
            Return _LoadFilePath
        End Get
    End Property

    Private ReadOnly Property FormTitle() As String
        Get
            Return _FormTitle
        End Get
    End Property

    ' 説明のデフォルトフォント
    ' 渡される吊り金具情報
    ' 計算後クラス
    ' 開くファイルパス
    Private _LoadFilePath As String = ""

#End Region

    Public Sub New()

        ' この呼び出しはデザイナに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.dgvPowerLine1.RowCount = 1
        Me.dgvPowerLine2.RowCount = 1
        ' WireRopeViewChange writes to Rows.Item(0) of these grids, so a row must exist before any
        ' selection change or unit change.
        Me.dgvWireRope1.RowCount = 1
        Me.dgvWireRope2.RowCount = 1

        '説明のデフォルトフォント
        _RtxtDefaultFont = Me.rtxtHelp.Font

        'インスタンス作成
        _IstFrmTMain = Me
        ' Cached so FrmTMain_Shown can hide the top form.
        _IstFrmTop = FrmTop.IstFrmTop

        '画面表示位置（画面中央表示）
        Me.StartPosition = FormStartPosition.CenterParent

        'タイトルバーテキスト保持
        _FormTitle = Me.Text

        'ワイヤーテーブル取得
        _dtWR = ClsDB.GetWireDt()
        ' Both tables are read here, before Load, because CmbSettings binds them and
        ' WireRopeViewChange indexes _dtWR by the combo's SelectedIndex.
        _dtPL = ClsDB.GetPowerLineDt()

        'チェックボックス設定
        tspAutoSaveSetting.Checked = My.Settings.AutoSaveT
    End Sub

    ' システムメニューの[閉じる]が選択されたときの処理
    <DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of WParam are used by Windows internally, so the value is
                ' masked with &HFFF0 before it is compared to SC_CLOSE.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    'メインメニューを閉じる
                    'Mono は ShowDialog で無効になったフォームの Close を無視するため有効にする
                    FrmTop.IstFrmTop.Enabled = True
                    FrmTop.IstFrmTop.Close()
                    ' Returning skips MyBase.WndProc, so this form does not handle the close
                    ' itself. The top form's Close is used instead, after it is re-enabled.
                    Return
                End If
            ' WM_CLOSE is matched but does nothing, and falls through to the base handler.
            Case WM_CLOSE
        End Select

        MyBase.WndProc(m)
    End Sub

    Private Sub FrmTMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' rdoTani_Click passes Not _FlagLoading as the dialog switch, so any unit change raised
        ' while this is True skips the confirmation prompt.
        _FlagLoading = True

        Settings()

        CmbSettings()

        DgvSettings()

        ' TaniSettings must run after CmbSettings. It ends by calling WireRopeViewChange and
        ' PowerLineViewChange, which read the bound combo selections.
        TaniSettings(cfgFrmTMain.Default.TaniT)

        _FlagLoading = False
    End Sub

    Private Sub FrmTMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        '開いた時のみメインメニューを非表示にする
        _IstFrmTop.Visible = False
    End Sub

    Private Sub FrmTMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' This receives keys from child controls only because Settings sets KeyPreview to True.
        EnterFocus(sender, e)
    End Sub

    Private Sub tclShijiSen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tclShijiSen.SelectedIndexChanged
        SelectShijisenViewChange()
    End Sub

    Private Sub tclShijiSen_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tclShijiSen.MouseEnter
        HelpShijisenSelect(tclShijiSen.SelectedTab)
    End Sub

    Private Sub tabShiji_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabShijiRope.Enter, tabShijiPL.Enter
        Dim tab As TabPage = DirectCast(sender, TabPage)

        ' Entering a tab clears the current cells of that tab's grids, so no cell appears
        ' selected.
        CurrentCellNothing(tab)

        HelpShijisenSelect(tab)
    End Sub

    Private Sub cmbShijiPL_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShijiPL.SelectedIndexChanged
        PowerLineViewChange()
    End Sub

    Private Sub cmbShijiWR_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShijiWR.SelectedIndexChanged
        WireRopeViewChange()
    End Sub

    Private Sub cmbShiji_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbShijiPL.Enter, cmbShijiWR.Enter
        Dim cmb As ComboBox_Cust = DirectCast(sender, ComboBox_Cust)

        HelpShijisenSelect(cmb)
    End Sub

    Private Sub cmbShijisenSelect_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbShijiWR.KeyDown, cmbShijiPL.KeyDown

        ' Delete is swallowed here and every KeyPress below is marked handled, so text cannot be
        ' typed into the combos even while WireRopeViewChange has set DropDownStyle to DropDown.
        If e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub cmbShijisenSelect_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbShijiWR.KeyPress, cmbShijiPL.KeyPress
        e.Handled = True
    End Sub

    Private Sub rdoTani_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSi.Click, rdoCgs.Click
        Dim rdo As RadioButton = DirectCast(sender, RadioButton)

        '[ Tag ] = 前回選択されてる単位系フラグ
        If rdo Is rdoSi AndAlso Not Convert.ToBoolean(rdo.Tag) Then
            '[ SI単位系 ]の選択時に[ False:[ CGS単位系 ] ]の場合
            TaniTrans("SI単位系 [ kN ]", Not _FlagLoading)

        ElseIf rdo Is rdoCgs AndAlso Not Convert.ToBoolean(rdo.Tag) Then
            '[ CGS単位系 ]の選択時に[ True:[ SI単位系 ] ]の場合
            TaniTrans("CGS単位系 [ kgf ]", Not _FlagLoading)
        End If
    End Sub

    Private Sub rdoTani_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSi.Enter, rdoCgs.Enter
        Dim rdo As RadioButton = DirectCast(sender, RadioButton)

        HelpTani(rdo)
    End Sub

    Private Sub rdoTani_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSi.MouseEnter, rdoCgs.MouseEnter
        Dim rdo As RadioButton = DirectCast(sender, RadioButton)

        HelpTani(rdo)
    End Sub

    Private Sub txtShijisen_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShijisenAnzenritsu.Leave, txtWRDanseiKeisuu.Leave
        Dim txt As TextBox_Cust = DirectCast(sender, TextBox_Cust)

        CheckInputScopeShijisen(txt)
    End Sub

    Private Sub txtSG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtSGWidthRenketsuRopeTaniWeight.Leave, txtSGSaikaPlWrChokkei.Leave, txtSGHeightRenketsuRopeRealLength.Leave, txtSGWidthRenketsuRopeChokkei.Leave _
        , txtSGSaikaPlWrTaniWeight.Leave, txtSGHeightRenketsuRopeTaniWeight.Leave, txtSGWind.Leave, txtSGMinEnsenTension.Leave, txtSGAvrTsurikinSpace.Leave, txtSGTsurikinDanmenseki.Leave _
        , txtSGTsurikinWeight.Leave
        Dim txt As TextBox_Cust = DirectCast(sender, TextBox_Cust)

        CheckInputScopeS01(txt)
    End Sub

    Private Sub txtMSK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtMSKSaikaPlWrChokkei.Leave, txtMSKHeightRenketsuRopeRealLength.Leave, txtMSKWidthRenketsuRopeChokkei.Leave _
    , txtMSKSaikaPlWrTaniWeight.Leave, txtMSKHeightRenketsuRopeTaniWeight.Leave, txtMSKWidthRenketsuRopeTaniWeight.Leave _
    , txtMSKAvrTsurikinSpace.Leave, txtMSKTsurikinDanmenseki.Leave, txtMSKTsurikinWeight.Leave, txtMSKWind.Leave, txtMSKMaxSouteiTension.Leave
        Dim txt As TextBox = DirectCast(sender, TextBox)

        CheckInputScopeS02(txt)
    End Sub

    '2016.08.30
    Private Sub txtShiji_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWRDanseiKeisuu.Enter, txtShijisenAnzenritsu.Enter
        Dim txt As TextBox = DirectCast(sender, TextBox)

        HelpShijisenSelect(txt)
    End Sub

    '2016.08.31
    Private Sub txtSG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtSGWidthRenketsuRopeTaniWeight.Enter, txtSGSaikaPlWrChokkei.Enter, txtSGHeightRenketsuRopeRealLength.Enter, txtSGWidthRenketsuRopeChokkei.Enter _
        , txtSGSaikaPlWrTaniWeight.Enter, txtSGHeightRenketsuRopeTaniWeight.Enter, txtSGWind.Enter, txtSGMinEnsenTension.Enter, txtSGAvrTsurikinSpace.Enter, txtSGTsurikinDanmenseki.Enter _
        , txtSGTsurikinWeight.Enter
        Dim txt As TextBox = DirectCast(sender, TextBox)

        HelpSagyouji(txt)
    End Sub

    '2016.08.31
    Private Sub txtMSK_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtMSKSaikaPlWrChokkei.Enter, txtMSKHeightRenketsuRopeRealLength.Enter, txtMSKWidthRenketsuRopeChokkei.Enter _
    , txtMSKSaikaPlWrTaniWeight.Enter, txtMSKHeightRenketsuRopeTaniWeight.Enter, txtMSKWidthRenketsuRopeTaniWeight.Enter _
    , txtMSKAvrTsurikinSpace.Enter, txtMSKTsurikinDanmenseki.Enter, txtMSKTsurikinWeight.Enter, txtMSKWind.Enter, txtMSKMaxSouteiTension.Enter
        Dim txt As TextBox = DirectCast(sender, TextBox)

        HelpMaxSouteiKajyuuji(txt)
    End Sub

    Private Sub FileSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFileSave.Click
        SaveFile()
    End Sub

    Private Sub FileOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFileOpen.Click
        OpenFile()
    End Sub

    Private Sub btnGoBackMainMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGoBackMainMenu.Click
        GoBackToMainMenu()
    End Sub

    Private Sub btnCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        CalcStart()
    End Sub

    'メニュータスクバー
    Private Sub tspFileMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspCalc.Click, tspMainMenu.Click, tspFileSave.Click, tspFileOpen.Click
        Dim ts As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)

        ' Equals compares against each menu item field to decide which action the shared handler
        ' runs.
        If ts.Equals(Me.tspCalc) Then
            CalcStart()

        ElseIf ts.Equals(Me.tspFileOpen) Then
            OpenFile()

        ElseIf ts.Equals(Me.tspFileSave) Then
            SaveFile()

        ElseIf ts.Equals(Me.tspMainMenu) Then
            GoBackToMainMenu()

        End If
    End Sub

    'メニュータスクバー
    Private Sub tspHensyuuMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspAllClear.Click, tspCut.Click, tspCopy.Click, tspPaste.Click
        Dim ts As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)

        If ts.Equals(Me.tspAllClear) Then
            ClearAllInput()

        ElseIf ts.Equals(Me.tspCut) Then
            ClsMsp.Cut(Me)

        ElseIf ts.Equals(Me.tspCopy) Then
            ClsMsp.Copy(Me)

        ElseIf ts.Equals(Me.tspPaste) Then
            ClsMsp.Paste(Me)

        End If
    End Sub

    'メニュータスクバー
    Private Sub tspToolMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspWireRopeMainte.Click, tspPowerLineMainte.Click, tspSaveSetting.Click, tspAutoSaveSetting.Click, tspTaniTrans.Click
        Dim ts As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)

        If ts.Equals(Me.tspTaniTrans) Then
            '単位系変更タスクバー
            If tspTaniTrans.Text.Contains("SI単位系 [ kN ]") Then
                rdoSi.PerformClick()
            ElseIf tspTaniTrans.Text.Contains("CGS単位系 [ kgf ]") Then
                rdoCgs.PerformClick()
            End If

        ElseIf ts.Equals(Me.tspWireRopeMainte) Then
            'ワイヤーロープメンテナンスタスクバー
            WireRopeMainte()

        ElseIf ts.Equals(Me.tspPowerLineMainte) Then
            '動力線メンテナンスタスクバー
            PowerLineMainte()

        ElseIf ts.Equals(Me.tspSaveSetting) Then
            '設定上書きタスクバー
            cfgFrmTMain.Default.Save()

        ElseIf ts.Equals(Me.tspAutoSaveSetting) Then
            '設定自動保存タスクバー
            My.Settings.AutoSaveT = ts.Checked

        End If
    End Sub

    'メニュータスクバー
    Private Sub tspVerInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspVerInfo.Click
        Dim ts As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)

        If ts.Equals(Me.tspVerInfo) Then
            'Verタスクバー
            ClsMsp.VersionInformation()

        End If
    End Sub

#Region " Enterキーによるフォーカスの移動"

    ' Enterキーによるフォーカスの移動
    Private Sub EnterFocus(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            '押されたキーはEnterキーか調べる

            Dim flag As Boolean = False
            ' Grids and their combo editing controls keep Enter for their own handling, so focus
            ' is not moved for them.
            If TypeOf Me.ActiveControl Is DataGridView_Cust _
                OrElse TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                flag = True
            End If

            If flag Then
                'データグリッド ビュー・編集用のコンボボックス
                Return
            End If

            ' Only Shift alone moves focus backward, because Modifiers must equal Keys.Shift
            ' exactly. Ctrl+Shift+Enter, for instance, moves forward. The search wraps and
            ' includes nested controls, but only tab stops.
            Me.SelectNextControl(Me.ActiveControl, Not e.Modifiers = Keys.Shift, True, True, True)

        End If
    End Sub

#End Region

#Region " 初期設定(プロジェクト固有)"

    ''' <summary>タイトルバー設定</summary>
    Private Sub Settings()

        '表示されているアイコンを設定
        Me.Icon = My.Resources.icon
        ' Needed for FrmTMain_KeyDown to see Enter before the focused control does.
        Me.KeyPreview = True

    End Sub

    ''' <summary>DataGridViewの下コントロールに文字列を表示しなくする</summary>
    ''' <remarks></remarks>
    Private Sub DgvSettings()
        Me.dgvPowerLine1.CurrentCell = Nothing
        ' Making the selection colour equal to the background colour hides the highlight of a
        ' selected cell.
        Me.dgvPowerLine1.DefaultCellStyle.SelectionBackColor = Me.dgvPowerLine1.BackgroundColor

        Me.dgvPowerLine2.CurrentCell = Nothing
        Me.dgvPowerLine2.DefaultCellStyle.SelectionBackColor = Me.dgvPowerLine2.BackgroundColor

        Me.dgvWireRope1.CurrentCell = Nothing
        Me.dgvWireRope1.DefaultCellStyle.SelectionBackColor = Me.dgvWireRope1.BackgroundColor

        Me.dgvWireRope2.CurrentCell = Nothing
        Me.dgvWireRope2.DefaultCellStyle.SelectionBackColor = Me.dgvWireRope2.BackgroundColor
    End Sub

    Private Sub CmbSettings()
        ' A shared empty ContextMenu replaces the combos' default right-click menu, so nothing
        ' appears on right-click.
        Dim cm As New ContextMenu
        Me.cmbShijiWR.ContextMenu = cm
        Me.cmbShijiPL.ContextMenu = cm

        ' Each combo is bound only when its table has rows. Otherwise it stays unbound and its
        ' SelectedIndex remains -1, which sends WireRopeViewChange to its no-selection branch.
        If _dtWR.Rows.Count > 0 Then
            Me.cmbShijiWR.DisplayMember = "合成種別名"
            Me.cmbShijiWR.DataSource = _dtWR
        End If
        If _dtPL.Rows.Count > 0 Then
            Me.cmbShijiPL.DisplayMember = "合成種別名"
            Me.cmbShijiPL.DataSource = _dtPL
        End If
    End Sub

#End Region

#Region " メインメニューに戻る処理"

    ''' <summary>メインメニューに戻る</summary>
    Private Sub GoBackToMainMenu()
        ' Centres the top form over this one. For example, with this form at X=100 and width 800
        ' and the top form 400 wide, X becomes 100 + 400 - 200 = 300.
        If MSG_GoBackMainMenu() = Windows.Forms.DialogResult.Yes Then
            'メインメニューを起動
            FrmTop.IstFrmTop.Location = New Point(Me.Location.X + Me.Width \ 2 - FrmTop.IstFrmTop.Width \ 2 _
                                                                  , Me.Location.Y + Me.Height \ 2 - FrmTop.IstFrmTop.Height \ 2)
            FrmTop.IstFrmTop.Visible = True
            '自画面を閉じる
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same as the parameterless version, but uses the caller's location and reports Yes or No so
    ''' the caller knows whether this form closed.
    ''' </summary>
    Friend Function GoBackToMainMenu(ByVal point As Point) As DialogResult
        If MSG_GoBackMainMenu() = Windows.Forms.DialogResult.Yes Then
            'メインメニューを起動
            FrmTop.IstFrmTop.Location = point
            FrmTop.IstFrmTop.Visible = True
            '自画面を閉じる
            Me.Close()
            Return Windows.Forms.DialogResult.Yes
        End If
        Return Windows.Forms.DialogResult.No
    End Function
#End Region

#Region " 単位変更関連 "

    ' 単位変更の切り替え処理
    Private Sub TaniTrans(ByVal msg As String, Optional ByVal dlg As Boolean = True)
        ' Defaults to Yes, so when dlg is False the change is applied without asking.
        Dim sDialogResult As DialogResult = DialogResult.Yes

        If dlg Then
            sDialogResult = MSG_TaniChanging(msg)
        End If

        If sDialogResult = DialogResult.Yes Then
            If msg = "SI単位系 [ kN ]" Then
                '単位系設定 [ True:[ SI単位系 ] ]
                cfgFrmTMain.Default.TaniT = True
                TaniSettings(True)
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                '単位系設定 [ False:[ CGS単位系 ] ]
                cfgFrmTMain.Default.TaniT = False
                TaniSettings(False)

            End If

            ' いいえ押下の場合
        ElseIf sDialogResult = DialogResult.No Then
            If msg = "SI単位系 [ kN ]" Then
                If Not Convert.ToBoolean(rdoSi.Tag) Then
                    '選択されている単位系が[ CGS単位系 ]の場合
                    rdoCgs.PerformClick()
                End If
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                If Not Convert.ToBoolean(rdoCgs.Tag) Then
                    '選択されている単位系が[ SI単位系 ]の場合
                    rdoSi.PerformClick()
                End If

            End If

        End If
    End Sub

    Private Sub TaniSettings(ByVal siTani As Boolean)
        '単位変更時に、入力値をクリア
        Me.txtWRDanseiKeisuu.Clear()
        Me.txtSGMinEnsenTension.Clear()
        Me.txtMSKMaxSouteiTension.Clear()

        If siTani Then
            'SI単位系の場合の設定
            Me.tspTaniTrans.Text = "CGS単位系 [ kgf ]に切替"

            rdoSi.Checked = True
            ' The Tags record the applied system for rdoTani_Click and TaniTrans. They are updated
            ' together with Checked so the two never disagree.
            Me.rdoSi.Tag = True
            Me.rdoCgs.Tag = False

            Me.lblWRDanseiKeisuuTani.Text = "[kN/mm²]又は[GPa]"
            Me.lblMinEnsenTensionTani.Text = "[kN]"
            Me.lblMaxSouteiKajyuuTani.Text = "[kN]"
        Else
            'CGS単位系の場合の設定
            Me.tspTaniTrans.Text = "SI単位系 [ kN ]に切替"

            rdoCgs.Checked = True
            Me.rdoSi.Tag = False
            Me.rdoCgs.Tag = True

            ' ChrW(179) is the superscript three, giving "× 10³" before the unit.
            Me.lblWRDanseiKeisuuTani.Text = ("× 10" & ChrW(179)) & " [kgf/mm²]"
            Me.lblMinEnsenTensionTani.Text = "[kgf]"
            Me.lblMaxSouteiKajyuuTani.Text = "[kgf]"
        End If

        ' Re-reads the selected rows so the breaking-load column shows the SI or CGS column that
        ' matches the new setting.
        WireRopeViewChange() ' 単位変更時の再代入
        PowerLineViewChange() ' 単位変更時の再代入

    End Sub

#End Region

    Private Sub CurrentCellNothing(ByVal tabPage As TabPage)

        If tabPage Is tabShijiPL Then
            Me.dgvPowerLine1.CurrentCell = Nothing
            Me.dgvPowerLine2.CurrentCell = Nothing

            ' Keeps the selected cell's text black while the selection background matches the grid
            ' background.
            Me.dgvPowerLine1.DefaultCellStyle.SelectionForeColor = Color.Black
            Me.dgvPowerLine2.DefaultCellStyle.SelectionForeColor = Color.Black
        ElseIf tabPage Is tabShijiRope Then
            Me.dgvWireRope1.CurrentCell = Nothing
            Me.dgvWireRope2.CurrentCell = Nothing

            Me.dgvWireRope1.DefaultCellStyle.SelectionForeColor = Color.Black
            Me.dgvWireRope2.DefaultCellStyle.SelectionForeColor = Color.Black
        End If
    End Sub

    Private Sub WireRopeViewChange()
        ' A SelectedIndex of -1 means nothing is chosen from the table, either because the combo
        ' is unbound or because nothing is selected.
        If Me.cmbShijiWR.SelectedIndex <> -1 Then
            Me.cmbShijiWR.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbShijiWR.BackColor = Color.White
            ' The combo index is used directly as a row index into _dtWR. This relies on the combo
            ' being bound to _dtWR with the same row order.
            Dim dr As DataRow = _dtWR.Rows(Me.cmbShijiWR.SelectedIndex)

            Me.dgvWireRope1.Rows.Item(0).Cells(Me.clmWRType.Name).Value = dr("種別")
            ' The chained Replace calls map digit codes to type labels, drop 0 and add a trailing
            ' space. For example, "1" becomes "A種 ", and "10" becomes "1" and then "A種 ".
            Me.dgvWireRope1.Rows.Item(0).Cells(Me.clmWRLineType.Name).Value = dr("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " "
            Me.dgvWireRope1.Rows.Item(0).Cells(Me.clmWRRopeKei.Name).Value = dr("径")

            Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRSosenkei.Name).Value = dr("上層素線径")
            Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRDanmenseki.Name).Value = dr("計算断面積")
            If Me.rdoSi.Checked Then
                Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRSetsudanKajyuu.Name).Value = dr("切断荷重_SI")
            Else
                Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRSetsudanKajyuu.Name).Value = dr("切断荷重_CGS")
            End If
            Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRTaniWeight.Name).Value = dr("単位重量")
        Else
            Me.cmbShijiWR.DropDownStyle = ComboBoxStyle.DropDown
            ' The tinted background marks that the shown values do not come from a table
            ' selection.
            Me.cmbShijiWR.BackColor = Color.FromArgb(&HFF, &HFB, &HDF)
            ' When _drOpenFileShijisenWR is Nothing, the grid cells are left unchanged.
            If _drOpenFileShijisenWR IsNot Nothing Then
                Me.dgvWireRope1.Rows.Item(0).Cells(Me.clmWRType.Name).Value = _drOpenFileShijisenWR("種別")
                Me.dgvWireRope1.Rows.Item(0).Cells(Me.clmWRLineType.Name).Value = _drOpenFileShijisenWR("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " "
                Me.dgvWireRope1.Rows.Item(0).Cells(Me.clmWRRopeKei.Name).Value = _drOpenFileShijisenWR("径")

                Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRSosenkei.Name).Value = _drOpenFileShijisenWR("上層素線径")
                Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRDanmenseki.Name).Value = _drOpenFileShijisenWR("計算断面積")
                If Me.rdoSi.Checked Then
                    Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRSetsudanKajyuu.Name).Value = _drOpenFileShijisenWR("切断荷重_SI")
                Else
                    Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRSetsudanKajyuu.Name).Value = _drOpenFileShijisenWR("切断荷重_CGS")
                End If
                Me.dgvWireRope2.Rows.Item(0).Cells(Me.clmWRTaniWeight.Name).Value = _drOpenFileShijisenWR("単位重量")
            End If
        End If
    End Sub

End Class
