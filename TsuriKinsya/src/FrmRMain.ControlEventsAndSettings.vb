' Event handlers and setup routines of the main form: control events are routed to helper routines
' elsewhere in the class, keyed by sheet and by the operation the tab stands for. Selection
' changes restyle combo boxes and refresh dependent values, Enter and MouseEnter show help text,
' and Leave runs range checks. MakeSouce gives each rope combo box its own DataView before
' binding, ControlSettings then picks the first items, and Dgv01Settings binds and formats the
' grid before Settings locks rows in it. Unit switching goes through rdoSi and rdoCgs, whose Tag
' values and the saved TaniR setting record which unit system is active.
Imports Gslsn08.Win.Forms
Imports Gslsn08.Sys.ConvertSn
Imports Cls
Imports Cls.ClsCH

Partial Public Class FrmRMain
    Inherits System.Windows.Forms.Form

#Region "ComboBox関連イベント"

    ''' <summary>
    ''' 逆調y時 Combobox
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTTS02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTTS02_Shiji.SelectedIndexChanged, cmbTTS02_Huzoku.SelectedIndexChanged, cmbTTS02_RenketsuRope.SelectedIndexChanged
        ' The same three-step routing is shared by every rope combo box on the three Sheet 2 tabs:
        ' cast the sender, restyle it with ComboBoxViewStyle so the colour matches the new
        ' selection, then refresh dependent values through ShijisenDanseiKeisuuSI_Change. The cast
        ' throws InvalidCastException if a control that is not a ComboBox is ever added to the
        ' Handles list.
        Dim cb As ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call ComboBoxViewStyle(cb)
        Call ShijisenDanseiKeisuuSI_Change(cb)
    End Sub

    ''' <summary>
    ''' 延線時 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbEnsenjiS02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbENS02_ShijiRD.SelectedIndexChanged, cmbENS02_TsukeRD.SelectedIndexChanged, cmbENS02_HikiRD.SelectedIndexChanged, cmbENS02_RenketsuRopeRN.SelectedIndexChanged
        ' The RD and RN selector combo boxes are typed as ComboBox_Cust, so only that type may be
        ' wired here. EnsenDataSourceChange receives the selector that changed so it can work on
        ' the rope list belonging to it.
        Dim cb As ComboBox_Cust = CType(sender, ComboBox_Cust)
        Call EnsenDataSourceChange(cb)
    End Sub

    ''' <summary>
    ''' 延線時 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbenS02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbENS02_Shiji.SelectedIndexChanged, cmbENS02_Tsuke.SelectedIndexChanged, cmbENS02_Hiki.SelectedIndexChanged, cmbENS02_RenketsuRope.SelectedIndexChanged
        ' These are the rope lists bound in MakeSouce to _AryEN_WRDv(0) to (3). Assigning
        ' DataSource there, and later selections made by the user, both run this handler.
        Dim cb As ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call ComboBoxViewStyle(cb)
        Call ShijisenDanseiKeisuuSI_Change(cb)
    End Sub

    ''' <summary>
    ''' 取設時 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbKaisyuujiS02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTKS02_ShijiRD.SelectedIndexChanged, cmbTKS02_HuzokuRDN.SelectedIndexChanged
        ' Only the two selectors on the 取設時 tab are handled here. KaisyuuDataSourceChange plays
        ' the same part for this tab that EnsenDataSourceChange plays for 延線時.
        Dim cb As ComboBox_Cust = CType(sender, ComboBox_Cust)
        Call KaisyuuDataSourceChange(cb)
    End Sub

    ''' <summary>
    ''' 取設時 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTkS02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTKS02_Shiji.SelectedIndexChanged, cmbTKS02_Huzoku.SelectedIndexChanged, cmbTKS02_RenketsuRope.SelectedIndexChanged
        ' Mirrors the 逆調整時 and 延線時 handlers above for the 取設時 rope lists, which are bound to
        ' _AryTK_WRDv(0) to (2).
        Dim cb As ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call ComboBoxViewStyle(cb)
        Call ShijisenDanseiKeisuuSI_Change(cb)
    End Sub
#End Region

#Region " コンボボックス Enterイベント"
    ''' <summary>
    ''' Sheet1
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbS01_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbS01EnsenArm.Enter, cmbS01ShijitenKouteisa.Enter
        ' Keyboard focus on either Sheet 1 combo box shows its help text. The box itself is passed
        ' so HelpS01 can tell which field was entered.
        Dim cb As Windows.Forms.ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call HelpS01(cb)
    End Sub

    ''' <summary>
    '''  Sheet 2 逆調整時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTTS02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTTS02_Shiji.Enter, cmbTTS02_Huzoku.Enter, cmbTTS02_RenketsuRope.Enter, cmbTTS02_HuzokuRDN.Enter, cmbTTS02_ShijiRD.Enter
        ' Selectors (RD, RDN) and rope lists on this tab share one handler, so focusing either
        ' kind shows help from the same routine, HelpTTS02.
        Dim cb As Windows.Forms.ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call HelpTTS02(cb)
    End Sub

    ''' <summary>
    ''' Sheet 3 逆調整時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTTS03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTTS03_TenkaiHoukou.Enter
        ' Only the direction combo box on this sheet gets help on focus.
        Dim cb As Windows.Forms.ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call HelpTTS03(cb)
    End Sub
    ''' <summary>
    ''' Sheet 2 延線時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbENS02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbENS02_Shiji.Enter, cmbENS02_Tsuke.Enter, cmbENS02_Hiki.Enter, cmbENS02_RenketsuRope.Enter, cmbENS02_HikiRD.Enter, cmbENS02_TsukeRD.Enter, cmbENS02_RenketsuRopeRN.Enter, cmbENS02_ShijiRD.Enter
        ' All eight 延線時 Sheet 2 combo boxes, selectors included, go through HelpENS02.
        Dim cb As Windows.Forms.ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call HelpENS02(cb)
    End Sub

    ''' <summary>
    ''' Sheet 3 延線時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbENS03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbENS03_EnsenHoukou.Enter
        ' Same pattern as the other Sheet 3 direction boxes, routed to this tab's own help
        ' routine.
        Dim cb As Windows.Forms.ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call HelpENS03(cb)
    End Sub
    ''' <summary>
    '''Sheet 2 取設時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTKS02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTKS02_Shiji.Enter, cmbTKS02_Huzoku.Enter, cmbTKS02_RenketsuRope.Enter, cmbTKS02_HuzokuRDN.Enter, cmbTKS02_ShijiRD.Enter
        ' Selectors and rope lists on the 取設時 tab share HelpTKS02.
        Dim cb As Windows.Forms.ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call HelpTKS02(cb)
    End Sub

    ''' <summary>
    ''' Sheet 3 取設時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTKS03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTKS03_KaisyuuHoukou.Enter
        ' Only the 取設時 direction box is covered here.
        Dim cb As Windows.Forms.ComboBox = CType(sender, Windows.Forms.ComboBox)
        Call HelpTKS03(cb)
    End Sub
#End Region

#Region " コンボボックス KeyDownイベント"
    ''' <summary>
    ''' Sheet 2 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTenkaijiS02_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTTS02_Shiji.KeyDown, cmbTTS02_Huzoku.KeyDown, cmbTTS02_RenketsuRope.KeyDown
        ' Marking Delete as handled stops the combo box from clearing its text. When nothing is
        ' selected, ComboBoxViewStyle switches the box to the editable DropDown style, so without
        ' this the key could wipe the shown text.
        If e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Sheet 2 延線時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbEnsenjiS02_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbENS02_Shiji.KeyDown, cmbENS02_Hiki.KeyDown, cmbENS02_Tsuke.KeyDown, cmbENS02_RenketsuRope.KeyDown, cmbENS02_RenketsuRopeRN.KeyDown
        ' Covers the same rope lists on the 延線時 tab, plus cmbENS02_RenketsuRopeRN. The other
        ' selectors on this tab are not in this list.
        If e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Sheet 2 取設時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbKaisyuujiS02_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTKS02_Shiji.KeyDown, cmbTKS02_Huzoku.KeyDown, cmbTKS02_RenketsuRope.KeyDown
        ' Same Delete suppression for the 取設時 rope lists. Their selectors are not in this list.
        If e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
#End Region

#Region " コンボボックス KeyPressイベント"
    ''' <summary>
    ''' Sheet 2 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbTenkaijiS02_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbTTS02_Shiji.KeyPress, cmbTTS02_Huzoku.KeyPress, cmbTTS02_RenketsuRope.KeyPress
        ' Every character typed is swallowed, so even in the editable DropDown style these boxes
        ' only change by picking from the list. Together with the KeyDown handler, this leaves
        ' typing and Delete without effect.
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Sheet 2 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbEnsenjiS02_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbENS02_Shiji.KeyPress, cmbENS02_Hiki.KeyPress, cmbENS02_Tsuke.KeyPress, cmbENS02_RenketsuRope.KeyPress, cmbENS02_RenketsuRopeRN.KeyPress
        ' Same block on typed characters for the 延線時 rope lists and cmbENS02_RenketsuRopeRN.
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Sheet 2 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbKaisyuujiS02_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbTKS02_Shiji.KeyPress, cmbTKS02_Huzoku.KeyPress, cmbTKS02_RenketsuRope.KeyPress
        ' Same block on typed characters for the 取設時 rope lists.
        e.Handled = True
    End Sub

#End Region

#Region " DataGridView関連イベント"

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvS01_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvS01.CellValidating
        ' The full event args are handed on, so CheckInputScopeS01 can read the proposed
        ' FormattedValue and set e.Cancel to keep the user in a cell that is out of range.
        Dim dgv As Windows.Forms.DataGridView = CType(sender, Windows.Forms.DataGridView)
        Call CheckInputScopeS01(dgv, e)
    End Sub

    ''' <summary>
    ''' 入力モードの書式
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvS01_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles dgvS01.CellParsing
        ' CellParsing runs when an edited value is written back to the cell. Passing e lets
        ' InputFormatS01 replace e.Value and mark the parse as done before the grid converts the
        ' text itself.
        Dim dgv As Windows.Forms.DataGridView = CType(sender, Windows.Forms.DataGridView)
        Call InputFormatS01(dgv, e)
    End Sub

    ''' <summary>
    ''' 自動選択解除
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvS01_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvS01.CellEnter
        ' Only the event args are passed, so HelpS01Jyuudan identifies the cell from e.RowIndex
        ' and e.ColumnIndex rather than from the grid.
        Call HelpS01Jyuudan(e)
    End Sub
#End Region

#Region " ラジオボタン関連イベント"


#End Region
    ''' <summary>
    ''' 単位切替
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTani_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSi.Click, rdoCgs.Click
        ' Tag carries a flag that is read with Convert.ToBoolean, and a Nothing Tag counts as
        ' False. A click only acts when the clicked button's flag is not set, so clicking the unit
        ' system already recorded does nothing. The confirmation dialog is skipped while
        ' _FlagLoading is True.
        Dim rdo As Windows.Forms.RadioButton = CType(sender, Windows.Forms.RadioButton)

        '単位系 => si
        If rdo Is rdoSi AndAlso Not Convert.ToBoolean(rdo.Tag) Then
            '切り替わる前の単位系が si以外の場合
            Call TaniTrans("SI単位系 [ kN ]", Not _FlagLoading)

            '単位系 => cgs
        ElseIf rdo Is rdoCgs AndAlso Not Convert.ToBoolean(rdo.Tag) Then
            '切り替わる前の単位系が cgs以外の場合
            Call TaniTrans("CGS単位系 [ kgf ]", Not _FlagLoading)
        End If
    End Sub

    ''' <summary>
    ''' 単位切替
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTani_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSi.Enter, rdoCgs.Enter
        ' Keyboard focus and mouse hover share HelpTani, so the unit help looks the same whichever
        ' way the user reaches the buttons.
        Dim rdo As Windows.Forms.RadioButton = CType(sender, Windows.Forms.RadioButton)
        Call HelpTani(rdo)
    End Sub

    ''' <summary>
    ''' 単位切替ツールチップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTani_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSi.MouseEnter, rdoCgs.MouseEnter
        ' Hovering shows the same help as focusing, without moving focus.
        Dim rdo As Windows.Forms.RadioButton = CType(sender, Windows.Forms.RadioButton)
        Call HelpTani(rdo)
    End Sub

    ''' <summary>
    ''' 入力 => Validationチェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTTS02_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTTS02_ShijiTensionZoukaritsu.Leave, txtTTS02_ShijiDanseiKeisuu.Leave, txtTTS02_RenketsuRopeIniTension.Leave, txtTTS02_HuzokuTensionZoukaritsu.Leave, txtTTS02_HuzokuIniTension.Leave, txtTTS02_RenketsuRopeTensionZoukaritsu.Leave
        ' The range check runs when focus leaves the box, not on every keystroke, so partial input
        ' is left alone while typing. The cast requires TextBox_Cust.
        Dim txt As TextBox_Cust = CType(sender, TextBox_Cust)
        Call CheckInputScopeTenkaijiS02(txt)
    End Sub

    ''' <summary>
    ''' 入力 => Validationチェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTTS03_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTTS03_SentanWeight.Leave, txtTTS03_SentanWeightOther.Leave, txtTTS03_ShijikiWeight.Leave, txtTTS03_MaxShijiTenTension.Leave, txtTTS03_TsuriSpace.Leave, txtTTS03_TsuriDanmenseki.Leave, txtTTS03_TsuriWeight.Leave, txtTTS03_SGWind.Leave
        ' Sheet 3 of 逆調整時. The eight weight, tension, span, area and wind fields all share one
        ' checker.
        Dim txt As TextBox_Cust = CType(sender, TextBox_Cust)
        Call CheckInputScopeTenkaijiS03(txt)
    End Sub

    ''' <summary>
    ''' 入力 => Validationチェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtENS02_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtENS02_TsukeIniTension.Leave, txtENS02_TsukeTensionZoukaritsu.Leave, txtENS02_ShijiTensionZoukaritsu.Leave, txtENS02_ShijiDanseiKeisuu.Leave
        ' Only these four 延線時 Sheet 2 text boxes are checked on Leave.
        Dim txt As TextBox_Cust = CType(sender, TextBox_Cust)
        Call CheckInputScopeEnsenjiS02(txt)
    End Sub

    ''' <summary>
    ''' 入力 => Validationチェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtENS03_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtENS03_SentanWeight.Leave, txtENS03_SentanWeightOther.Leave, txtENS03_ShijikiWeight.Leave, txtENS03_MaxShijiTenTension.Leave, txtENS03_TsuriSpace.Leave, txtENS03_TsuriDanmenseki.Leave, txtENS03_TsuriWeight.Leave, txtENS03_SGWind.Leave
        ' 延線時 Sheet 3 fields, parallel to the 逆調整時 Sheet 3 list above.
        Dim txt As TextBox_Cust = CType(sender, TextBox_Cust)
        Call CheckInputScopeEnsenjiS03(txt)
    End Sub

    ''' <summary>
    ''' 入力 => Validationチェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTKS02_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTKS02_ShijiTensionZoukaritsu.Leave, txtTKS02_ShijiDanseiKeisuu.Leave, txtTKS02_RenketsuRopeIniTension.Leave, txtTKS02_HuzokuTensionZoukaritsu.Leave, txtTKS02_HuzokuIniTension.Leave, txtTKS02_RenketsuRopeTensionZoukaritsu.Leave
        ' 取設時 Sheet 2 fields, the same set of names as the 逆調整時 Sheet 2 list.
        Dim txt As TextBox_Cust = CType(sender, TextBox_Cust)
        Call CheckInputScopeKaisyuujiS02(txt)
    End Sub

    ''' <summary>
    ''' 入力 => Validationチェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTKS03_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTKS03_SyuutanWeight.Leave, txtTKS03_SyuutanWeightOther.Leave, txtTKS03_ShijikiWeight.Leave, txtTKS03_MaxShijiTenTension.Leave, txtTKS03_TsuriSpace.Leave, txtTKS03_TsuriDanmenseki.Leave, txtTKS03_TsuriWeight.Leave, txtTKS03_SGWind.Leave
        ' 取設時 Sheet 3 uses SyuutanWeight fields where the other two tabs use SentanWeight.
        Dim txt As TextBox_Cust = CType(sender, TextBox_Cust)
        Call CheckInputScopeKaisyuujiS03(txt)
    End Sub

    ''' <summary>
    ''' ツールチップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTTS02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTTS02_ShijiTensionZoukaritsu.Enter, txtTTS02_ShijiDanseiKeisuu.Enter, txtTTS02_RenketsuRopeIniTension.Enter, txtTTS02_HuzokuTensionZoukaritsu.Enter, txtTTS02_HuzokuIniTension.Enter, txtTTS02_RenketsuRopeTensionZoukaritsu.Enter
        ' The sender is cast to the base TextBox here, unlike the Leave handlers, and goes to the
        ' same help routine the combo boxes on this sheet use.
        Dim txt As TextBox = CType(sender, TextBox)
        Call HelpTTS02(txt)
    End Sub

    ''' <summary>
    ''' ツールチップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTTS03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTTS03_SentanWeight.Enter, txtTTS03_SentanWeightOther.Enter, txtTTS03_ShijikiWeight.Enter, txtTTS03_MaxShijiTenTension.Enter, txtTTS03_TsuriSpace.Enter, txtTTS03_TsuriDanmenseki.Enter, txtTTS03_TsuriWeight.Enter, txtTTS03_SGWind.Enter
        ' Help on focus for the Sheet 3 fields of this tab.
        Dim txt As TextBox = CType(sender, TextBox)
        Call HelpTTS03(txt)
    End Sub

    ''' <summary>
    ''' ツールチップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtENS02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtENS02_TsukeIniTension.Enter, txtENS02_TsukeTensionZoukaritsu.Enter, txtENS02_ShijiTensionZoukaritsu.Enter, txtENS02_ShijiDanseiKeisuu.Enter
        ' Help on focus for the 延線時 Sheet 2 fields.
        Dim txt As TextBox = CType(sender, TextBox)
        Call HelpENS02(txt)
    End Sub

    ''' <summary>
    ''' ツールチップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtENS03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtENS03_SentanWeight.Enter, txtENS03_SentanWeightOther.Enter, txtENS03_ShijikiWeight.Enter, txtENS03_MaxShijiTenTension.Enter, txtENS03_TsuriSpace.Enter, txtENS03_TsuriDanmenseki.Enter, txtENS03_TsuriWeight.Enter, txtENS03_SGWind.Enter
        ' Help on focus for the 延線時 Sheet 3 fields.
        Dim txt As TextBox = CType(sender, TextBox)
        Call HelpENS03(txt)
    End Sub

    ''' <summary>
    ''' ツールチップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTKS02_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTKS02_ShijiTensionZoukaritsu.Enter, txtTKS02_ShijiDanseiKeisuu.Enter, txtTKS02_RenketsuRopeIniTension.Enter, txtTKS02_HuzokuTensionZoukaritsu.Enter, txtTKS02_HuzokuIniTension.Enter, txtTKS02_RenketsuRopeTensionZoukaritsu.Enter
        ' Help on focus for the 取設時 Sheet 2 fields.
        Dim txt As TextBox = CType(sender, TextBox)
        Call HelpTKS02(txt)
    End Sub

    ''' <summary>
    ''' ツールチップ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTKS03_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTKS03_SyuutanWeight.Enter, txtTKS03_SyuutanWeightOther.Enter, txtTKS03_ShijikiWeight.Enter, txtTKS03_MaxShijiTenTension.Enter, txtTKS03_TsuriSpace.Enter, txtTKS03_TsuriDanmenseki.Enter, txtTKS03_TsuriWeight.Enter, txtTKS03_SGWind.Enter
        ' Help on focus for the 取設時 Sheet 3 fields.
        Dim txt As TextBox = CType(sender, TextBox)
        Call HelpTKS03(txt)
    End Sub

    ''' <summary>
    ''' タブコントロール 説明
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tclJyoutaiSettei_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tclJyoutaiSettei.MouseEnter
        ' The help shown follows the currently selected page, not the sender, so hovering anywhere
        ' over the tab control describes the page in view.
        Call HelpJS(tclJyoutaiSettei.SelectedTab)
    End Sub

    ''' <summary>
    ''' 参考図表示中のタブ交換
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tclJyoutaiSettei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tclJyoutaiSettei.SelectedIndexChanged
        ' The reference-figure dialog follows the tab change only while a shared instance exists
        ' and is still open. The Nothing test must come first, because reading IsDisposed on
        ' Nothing would throw.
        If DlgRMainSankouzu.IstDlgSankouzu IsNot Nothing Then
            If Not DlgRMainSankouzu.IstDlgSankouzu.IsDisposed Then
                DlgRMainSankouzu.IstDlgSankouzu.SelectedChangeTab = Me.tclJyoutaiSettei.SelectedIndex
            End If
        End If
    End Sub

    ''' <summary>
    ''' 状態設定タブにフォーカス時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tab_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabTenkai.Enter, tabEnsen.Enter, tabKaisyuu.Enter
        Dim tab As TabPage = CType(sender, TabPage)
        Call HelpJS(tab)
    End Sub

    ''' <summary>
    ''' ファイルクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tspFileMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspFileSave.Click, tspFileOpen.Click, tspCalc.Click, tspMainMenu.Click
        ' Which item was clicked is found by comparing the sender with each menu field. A sender
        ' matching none of them falls through without doing anything.
        Dim tspF As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        If tspF.Equals(Me.tspCalc) Then
            Call CalcStart()
        ElseIf tspF.Equals(Me.tspFileOpen) Then
            Call OpenFile()
        ElseIf tspF.Equals(Me.tspFileSave) Then
            Call SaveFile()
        ElseIf tspF.Equals(Me.tspMainMenu) Then
            Call GoBackToMainMenu()
        End If
    End Sub

    ''' <summary>
    ''' 編集クリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tspHensyuuMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspAllClear.Click, tspCopy.Click, tspCut.Click, tspPaste.Click
        Dim tspH As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        If tspH.Equals(Me.tspAllClear) Then
            ' Clears every input on the form. Cut, copy and paste are handed to ClsMsp together
            ' with this form.
            Call ClearAllInput()
        ElseIf tspH.Equals(Me.tspCut) Then
            ClsMsp.Cut(Me)
        ElseIf tspH.Equals(Me.tspCopy) Then
            ClsMsp.Copy(Me)
        ElseIf tspH.Equals(Me.tspPaste) Then
            ClsMsp.Paste(Me)
        End If
    End Sub

    ''' <summary>
    ''' ツールクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tspToolMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspTaniTrans.Click, tspWireRopeMainte.Click, tspPowerLineMainte.Click, tspSaveSetting.Click, tspAutoSaveSetting.Click
        Dim tspT As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        If tspT.Equals(Me.tspTaniTrans) Then
            ' The menu item's text decides which radio button to click. PerformClick goes through
            ' rdoTani_Click, so the Tag check and the confirmation dialog apply just as for a
            ' mouse click. Text containing neither label does nothing.
            If tspTaniTrans.Text.Contains("SI単位系 [ kN ]") Then
                rdoSi.PerformClick()
            ElseIf tspTaniTrans.Text.Contains("CGS単位系 [ kgf ]") Then
                rdoCgs.PerformClick()
            End If
        ElseIf tspT.Equals(Me.tspWireRopeMainte) Then
            Call WireRopeMainte()
        ElseIf tspT.Equals(Me.tspPowerLineMainte) Then
            Call PowerLineMainte()
        ElseIf tspT.Equals(Me.tspSaveSetting) Then
            ' Persists the values held by the settings object cfgFrmRMain.Default, such as the
            ' TaniR flag written by TaniTrans.
            Call cfgFrmRMain.Default.Save()
        ElseIf tspT.Equals(Me.tspAutoSaveSetting) Then
            ' Copies the item's current check state into AutoSaveR. My.Settings is not saved at
            ' this point.
            My.Settings.AutoSaveR = tspT.Checked
        End If
    End Sub

    ''' <summary>
    ''' ヘルプクリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tspVerInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspVerInfo.Click
        Dim tspV As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        If tspV.Equals(Me.tspVerInfo) Then
            ' The handler is wired only to tspVerInfo, so the comparison always matches when the
            ' event fires here.
            ClsMsp.VersionInformation()
        End If
    End Sub

#Region " 定義済み"

#Region " EnterでFocus移動"
    ''' <summary>
    ''' Turns Enter into Tab-like focus movement. It has no Handles clause, so it only runs once it
    ''' is attached to a KeyDown event. While a grid or a grid combo editor is active, Enter is left
    ''' to the grid's own behaviour.
    ''' </summary>
    Private Sub EnterFocus(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Dim CompChk As Boolean = False
            If (TypeOf Me.ActiveControl Is DataGridView_Cust) OrElse (TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl) Then
                CompChk = True
            End If

            If CompChk = False Then
                ' True means forward. Only Shift alone moves backward, and
                ' Shift combined with another modifier still moves forward.
                Dim forwardFocus As Boolean = e.Modifiers <> Keys.Shift

                ' Arguments after the direction: only controls with TabStop set are chosen, nested
                ' child controls are included, and focus wraps from the last control back to the
                ' first.
                Me.SelectNextControl(Me.ActiveControl, forwardFocus, True, True, True)
            End If

        End If
    End Sub

#End Region

#End Region


    ''' <summary>
    ''' コンボボックスに合成種別Srcセット関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeSouce()

        ' Each combo box gets its own DataView over the shared table. If boxes shared one source
        ' they would share one currency position, so picking in one would move the others. The
        ' _dtPL views are filled here but none is bound in this routine.
        Dim idx1 As Integer
        For idx1 = 0 To _AryTT_WRDv.Length - 1
            _AryTT_WRDv(idx1) = New DataView : _AryTT_WRDv(idx1).Table = _dtWR
        Next
        For idx1 = 0 To _AryTT_PLDv.Length - 1
            _AryTT_PLDv(idx1) = New DataView : _AryTT_PLDv(idx1).Table = _dtPL
        Next

        For idx1 = 0 To _AryEN_WRDv.Length - 1
            _AryEN_WRDv(idx1) = New DataView : _AryEN_WRDv(idx1).Table = _dtWR
        Next
        For idx1 = 0 To _AryEN_PLDv.Length - 1
            _AryEN_PLDv(idx1) = New DataView : _AryEN_PLDv(idx1).Table = _dtPL
        Next

        For idx1 = 0 To _AryTK_WRDv.Length - 1
            _AryTK_WRDv(idx1) = New DataView : _AryTK_WRDv(idx1).Table = _dtWR
        Next
        For idx1 = 0 To _AryTK_PLDv.Length - 1
            _AryTK_PLDv(idx1) = New DataView : _AryTK_PLDv(idx1).Table = _dtPL
        Next




        '=====================================================================================================================
        '＊コンボボックスに合成種別Srcをセット
        '---------------------------------------------------------------------------------------------------------------------
        cmbTTS02_Shiji.DisplayMember = "合成種別名"
        ' DisplayMember is set before DataSource so binding uses the column name straight away.
        ' Assigning a non-empty DataSource selects a row and can raise SelectedIndexChanged, which
        ' runs the restyle handlers above. Indexes used: TT 0 to 2, EN 0 to 3, TK 0 to 2, so each
        ' array must be at least that long.
        cmbTTS02_Shiji.DataSource = _AryTT_WRDv(0)
        cmbTTS02_Huzoku.DisplayMember = "合成種別名"
        cmbTTS02_Huzoku.DataSource = _AryTT_WRDv(1)
        cmbTTS02_RenketsuRope.DisplayMember = "合成種別名"
        cmbTTS02_RenketsuRope.DataSource = _AryTT_WRDv(2)
        cmbENS02_Shiji.DisplayMember = "合成種別名"
        cmbENS02_Shiji.DataSource = _AryEN_WRDv(0)
        cmbENS02_Tsuke.DisplayMember = "合成種別名"
        cmbENS02_Tsuke.DataSource = _AryEN_WRDv(1)
        cmbENS02_RenketsuRope.DisplayMember = "合成種別名"
        cmbENS02_RenketsuRope.DataSource = _AryEN_WRDv(2)
        cmbENS02_Hiki.DisplayMember = "合成種別名"
        cmbENS02_Hiki.DataSource = _AryEN_WRDv(3)
        cmbTKS02_Shiji.DisplayMember = "合成種別名"
        cmbTKS02_Shiji.DataSource = _AryTK_WRDv(0)
        cmbTKS02_Huzoku.DisplayMember = "合成種別名"
        cmbTKS02_Huzoku.DataSource = _AryTK_WRDv(1)
        cmbTKS02_RenketsuRope.DisplayMember = "合成種別名"
        cmbTKS02_RenketsuRope.DataSource = _AryTK_WRDv(2)
        '=======================================================================================================================

    End Sub
    ''' <summary>
    '''  タブ、メニュー、その他コントロールのコンテキストメニュー設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ControlSettings()

        '工事名テキストに工事名を表示
        txtLineName.Text = _LineName


        '=======================================================================================================================
        '＊コンボボックス
        '-----------------------------------------------------------------------------------------------------------------------
        ''用語 ComboBox の配置上の注意
        '' 各 タブコントロールの上から順に下に配置
        '-----------------------------------------------------------------------------------------------------------------------
        Dim cnMA As ContextMenu = New ContextMenu


        ' SelectedIndex = 0 requires at least one item, otherwise ArgumentOutOfRangeException is
        ' thrown. Changing the index from -1 raises SelectedIndexChanged, so for the ENS02 and
        ' TKS02 selectors this also runs EnsenDataSourceChange or KaisyuuDataSourceChange.
        cmbS01EnsenArm.SelectedIndex = 0
        cmbS01ShijitenKouteisa.SelectedIndex = 0


        cmbTTS02_ShijiRD.SelectedIndex = 0
        ' A single empty ContextMenu is shared by all rope lists. It replaces the default
        ' right-click edit menu, so no cut or paste entries are offered there, which matches the
        ' blocked typing.
        cmbTTS02_Shiji.ContextMenu = cnMA
        cmbTTS02_HuzokuRDN.SelectedIndex = 0
        cmbTTS02_Huzoku.ContextMenu = cnMA
        cmbTTS02_RenketsuRope.ContextMenu = cnMA
        cmbENS02_ShijiRD.SelectedIndex = 0
        cmbENS02_Shiji.ContextMenu = cnMA
        cmbENS02_TsukeRD.SelectedIndex = 0
        cmbENS02_Tsuke.ContextMenu = cnMA
        cmbENS02_RenketsuRopeRN.SelectedIndex = 0
        cmbENS02_RenketsuRope.ContextMenu = cnMA
        cmbENS02_HikiRD.SelectedIndex = 0
        cmbENS02_Hiki.ContextMenu = cnMA
        cmbTKS02_ShijiRD.SelectedIndex = 0
        cmbTKS02_Shiji.ContextMenu = cnMA
        cmbTKS02_HuzokuRDN.SelectedIndex = 0
        cmbTKS02_Huzoku.ContextMenu = cnMA
        cmbTKS02_RenketsuRope.ContextMenu = cnMA


        ' The direction boxes on each Sheet 3 start at their first entry. Their items must already
        ' be present when this runs.
        cmbTTS03_TenkaiHoukou.SelectedIndex = 0
        cmbENS03_EnsenHoukou.SelectedIndex = 0
        cmbTKS03_KaisyuuHoukou.SelectedIndex = 0
        '=======================================================================================================================

    End Sub

    ''' <summary>
    ''' Dgv01設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Dgv01Settings()


        Dim i As Integer
        ' Columns are looked up by name in _dtEnsen. A name that is not in the table makes
        ' Columns(name) return Nothing and the next member access throw.
        With dgvS01
            .DataSource = _dtEnsen

            '選択色
            .DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)

            .Columns("No").Visible = False
            .Columns("鉄塔番号").Visible = False
            .Columns("L1(m)").Visible = False
            .Columns("L2(m)").Visible = False
            .Columns("L38m)").Visible = False
            .Columns("θ(°)").Visible = False
            .Columns("θ(’)").Visible = False

            ' Read-only columns are painted Silver. Only c(m) and δ(m), plus any columns not named
            ' here, stay editable for the user.
            .Columns("鉄塔～鉄塔").ReadOnly = True
            .Columns("鉄塔～鉄塔").DefaultCellStyle.BackColor = Color.Silver
            .Columns("H(m)").ReadOnly = True
            .Columns("H(m)").DefaultCellStyle.BackColor = Color.Silver
            .Columns("S(m)").ReadOnly = True
            .Columns("S(m)").DefaultCellStyle.BackColor = Color.Silver
            .Columns("a(m)").ReadOnly = True
            .Columns("a(m)").DefaultCellStyle.BackColor = Color.Silver
            .Columns("b(m)").ReadOnly = True
            .Columns("b(m)").DefaultCellStyle.BackColor = Color.Silver

            .Columns("鉄塔～鉄塔").HeaderText = "鉄塔～鉄塔"
            .Columns("H(m)").HeaderText = "H[m]"
            .Columns("S(m)").HeaderText = "S[m]"
            .Columns("a(m)").HeaderText = "a[m]"
            .Columns("b(m)").HeaderText = "b[m]"
            .Columns("c(m)").HeaderText = "c[m]"
            .Columns("δ(m)").HeaderText = "δ[m]"

            'ソートモード無効
            For i = 0 To dgvS01.Columns.Count - 1
                ' Sorting is turned off so the grid rows stay in the same order as the rows of
                ' _dtEnsen.
                .Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .Columns("鉄塔～鉄塔").Width = 119
            .Columns("H(m)").Width = 56
            .Columns("S(m)").Width = 56
            .Columns("a(m)").Width = 56
            .Columns("b(m)").Width = 56
            .Columns("c(m)").Width = 56
            .Columns("δ(m)").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns("鉄塔～鉄塔").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("H(m)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("S(m)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("a(m)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("b(m)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("c(m)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("δ(m)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            ' MaxInputLength caps the characters typed into each cell: c accepts up to 6 (for
            ' example 123.45) and δ up to 5 (for example 12.34). The cast throws if either column
            ' is not a text-box column.
            CType(.Columns("c(m)"), DataGridViewTextBoxColumn).MaxInputLength = 6
            CType(.Columns("δ(m)"), DataGridViewTextBoxColumn).MaxInputLength = 5

        End With

    End Sub
    ''' <summary>
    ''' Needs dgvS01 already bound, as done by Dgv01Settings. With no rows the loops do nothing and
    ''' CurrentCell ends up Nothing. KeyPreview lets the form see key events before the focused
    ''' control does.
    ''' </summary>
    Private Sub Settings()

        Me.Icon = My.Resources.icon
        Me.KeyPreview = True    'キー発生機能


        Dim idx As Integer

        With dgvS01
            For idx = 0 To .RowCount - 1
                ' Rows where a and b are both zero get c and δ forced to 0.0. Example: a=0, b=0
                ' locks the row, but a=0, b=1.5 leaves it editable. Convert.ToDecimal turns
                ' Nothing into 0 but throws on DBNull or on text that is not a number.
                If System.Convert.ToDecimal(.Rows(idx).Cells("a(m)").Value) = 0 AndAlso System.Convert.ToDecimal(.Rows(idx).Cells("b(m)").Value) = 0 Then

                    ' The value is written to the underlying DataRow found through
                    ' ConversionFromDgrToDr, not to the grid cell.
                    ConversionFromDgrToDr(.Rows(idx))("c(m)") = "0.0"
                    ConversionFromDgrToDr(.Rows(idx))("δ(m)") = "0.0"
                End If
            Next
            ' AcceptChanges makes the forced zeros the baseline, so these rows no longer show as
            ' modified in the table's RowState.
            CType(dgvS01.DataSource, DataTable).AcceptChanges()

            ' Second pass over the same test: it marks c and δ in those rows as read-only and
            ' paints them Silver, matching the locked columns.
            For idx = 0 To dgvS01.RowCount - 1
                If System.Convert.ToDecimal(.Rows(idx).Cells("a(m)").Value) = 0 AndAlso System.Convert.ToDecimal(.Rows(idx).Cells("b(m)").Value) = 0 Then

                    .Rows(idx).Cells("c(m)").ReadOnly = True
                    .Rows(idx).Cells("δ(m)").ReadOnly = True
                    .Rows(idx).Cells("c(m)").Style.BackColor = Color.Silver
                    .Rows(idx).Cells("δ(m)").Style.BackColor = Color.Silver
                End If
            Next


            ' Places the cursor on the first editable c(m) cell. If every row is locked, dataCell
            ' stays Nothing and the grid is left without a current cell.
            Dim dataCell As DataGridViewCell = Nothing
            Dim j As Integer
            For j = 0 To .Rows.Count - 1
                If Not .Rows(j).Cells("c(m)").ReadOnly Then
                    dataCell = .Rows(j).Cells("c(m)")
                    Exit For
                End If
            Next

            .CurrentCell = dataCell

        End With

    End Sub

    ''' <summary>
    '''  終了ボタン処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GoBackToMainMenu()
        ' Only a Yes answer leaves. The top form is centred on this form using integer division:
        ' with this form at X=100 and Width=800 the centre is 500, so a top form 400 wide is
        ' placed at X=300.
        If PLCMessage.Share.MSG_GoBackMainMenu() = System.Windows.Forms.DialogResult.Yes Then

            ' TOP画面の出力をセット
            With FrmTop.IstFrmTop
                .Location = New Drawing.Point((Me.Location.X + Me.Width \ 2) - FrmTop.IstFrmTop.Width \ 2, (Me.Location.Y + Me.Height \ 2) - FrmTop.IstFrmTop.Height \ 2)
                .Visible = True
            End With
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' メインメニューに戻る
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function GoBackToMainMenu(ByVal point As System.Drawing.Point) As System.Windows.Forms.DialogResult
        ' Same confirmation as above, but the caller supplies the position and learns from the
        ' result whether this form was closed (Yes) or stays open (No).
        If PLCMessage.Share.MSG_GoBackMainMenu() = System.Windows.Forms.DialogResult.Yes Then
            ' TOP画面の出力をセット

            FrmTop.IstFrmTop.Location = point
            FrmTop.IstFrmTop.Visible = True

            Me.Close()
            Return System.Windows.Forms.DialogResult.Yes
        Else
            Return System.Windows.Forms.DialogResult.No
        End If
    End Function
    ''' <summary>
    ''' Combobox
    ''' </summary>
    ''' <param name="combobox"></param>
    ''' <remarks></remarks>
    Private Sub ComboBoxViewStyle(ByVal combobox As System.Windows.Forms.ComboBox)

        ' SelectedIndex -1 means no item is chosen. The box then switches to DropDown with the
        ' read-only colour so the empty state stands out, and any selection restores DropDownList
        ' with a white background.
        If combobox.SelectedIndex = -1 Then
            combobox.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDown
            combobox.BackColor = Cls.ClsCH.readOnlyColor
        Else
            combobox.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDownList
            combobox.BackColor = Color.White
        End If
    End Sub


    ''' <summary>
    ''' メッセージ確認後 説明を表示
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <remarks></remarks>
    Private Sub TaniTrans(ByVal msg As String, Optional ByVal dlg As Boolean = True)


        ''更新確認
        '' 変換元決定中なら表示

        Dim blDr As DialogResult = Windows.Forms.DialogResult.Yes
        ' With dlg False, for example while loading, blDr keeps its Yes default and the change is
        ' applied without asking.
        If dlg Then
            blDr = PLCMessage.Share.MSG_TaniChanging(msg)
        End If

        ' On Yes the choice is stored in TaniR (True for SI, False for CGS) and TaniSettings
        ' applies it. The msg text must equal one of the two literals exactly, otherwise neither
        ' branch runs.
        If blDr = Windows.Forms.DialogResult.Yes Then

            ' 選択された単位系を保存
            If msg = "SI単位系 [ kN ]" Then
                cfgFrmRMain.Default.TaniR = True

                Call TaniSettings(True)
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                cfgFrmRMain.Default.TaniR = False

                Call TaniSettings(False)
            End If
            '合成種別の単位系切り替え
        ElseIf blDr = Windows.Forms.DialogResult.No Then
            ' On No the radio selection is reverted by clicking the other button, but only while
            ' the rejected unit's Tag is still unset. Example: SI is active, the user clicks CGS
            ' and answers No, so rdoSi.PerformClick re-enters rdoTani_Click. Any other dialog
            ' result changes nothing.
            If msg = "SI単位系 [ kN ]" Then
                If Not Convert.ToBoolean(rdoSi.Tag) Then
                    rdoCgs.PerformClick()
                End If
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                If Not Convert.ToBoolean(rdoCgs.Tag) Then
                    rdoSi.PerformClick()
                End If
            End If
        End If
    End Sub

End Class
