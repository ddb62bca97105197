''' <summary>
''' Shows the results of a continuous-span calculation handed over from FrmRMain and lets the user
''' print them, save the input, or go back. The constructor takes the calculation result and borrows
''' the main form and its calculation object. Load fills the initial tension labels and the obstacle
''' contact grid, then builds the print checkbox array. Shown hides the main form and, for three of
''' the calculation results, blocks printing. PrintStart copies the checkbox states into
''' _PrintItems, which IsPrintItems exposes along with IsPrintTani and the shared IstFrmRSub
''' instance. A help box is rewritten whenever a checkbox, unit button or grid row is entered.
''' </summary>
Public Class FrmRSub

#Region "メンバー変数の宣言"
    '初期情報取得
    Private _IstFrmRMain As FrmRMain                'メインフォーム
    ''' <summary>
    ''' Taken from the main form rather than created here, so both forms read the same computed
    ''' tables.
    ''' </summary>
    Private _IstCalcR As Cls.ClsCalcR               '吊金延線計算クラス
    ''' <summary>
    ''' Decides which contact table the grid loads and whether CollisionWithObstacle disables the
    ''' print panel.
    ''' </summary>
    Private _CalcResult As Cls.ClsCHR.CalcResult    '計算結果

    'レポートに渡すための保存変数
    Private _PrintItems(4) As Boolean               '印刷チェックボックスの格納
    ''' <summary>
    ''' Nothing until MakeControlArray runs in Load, which is why CheckAllSelect and
    ''' PrintButtonEnabled check for Nothing first.
    ''' </summary>
    Private _AryCheckBoxPrint() As CheckBox         'チェックボックスの格納

    ''' <summary>単位系の設定(true=SI単位　false=CGS単位)</summary>
    ''' <remarks></remarks>
    Private _Tani As Boolean

    ''' <summary>
    ''' Set to the newest instance in the constructor and never cleared here, so it still points at
    ''' this form after it closes.
    ''' </summary>
    Private Shared _IstFrmRSub As FrmRSub
#End Region

#Region "変数の公開用設定[/2010.07.22]"
    ''' <summary>
    ''' Gives other code access to the print settings without holding a reference to the form.
    ''' </summary>
    Public Shared ReadOnly Property IstFrmRSub() As FrmRSub
        Get
            Return _IstFrmRSub
        End Get
    End Property

    ''' <summary>
    ''' Read live from the radio button, so it reflects the unit chosen at print time: True means
    ''' SI, False means CGS.
    ''' </summary>
    Public ReadOnly Property IsPrintTani() As Boolean
        Get
            Return rdoPrintSI.Checked
        End Get
    End Property

    ''' <summary>
    ''' Returns the array itself, not a copy; its values are those captured by the last PrintStart
    ''' call.
    ''' </summary>
    Public ReadOnly Property IsPrintItems() As Boolean()
        Get
            Return _PrintItems
        End Get
    End Property
#End Region

#Region "コンストラクタ[/2010.07.22]"
    ''' <summary>
    ''' FrmRMain.IstFrmRMain must already be set, because its calculation object and unit setting
    ''' are read straight away.
    ''' </summary>
    Public Sub New(ByVal calcResult As Cls.ClsCHR.CalcResult)
        InitializeComponent()
        ' Registered before anything else so IstFrmRSub is available as soon as the form exists.
        _IstFrmRSub = Me
        _IstFrmRMain = FrmRMain.IstFrmRMain
        _IstCalcR = _IstFrmRMain.IstCalcR
        _CalcResult = calcResult
        StartPosition = FormStartPosition.CenterParent
        ' The input unit is fixed here; later changes on the main form do not reach this form.
        _Tani = _IstFrmRMain.IsInputTani
    End Sub
#End Region

#Region "WndProc(閉じるボタン無効化)[/2010.07.22]"
    Const WM_CLOSE As Integer = &H10
    Const WM_SYSCOMMAND As Integer = &H112
    Const SC_CLOSE As Integer = &HF060

    ''' <summary>
    ''' Keeps the debugger from stepping into this method, which runs for every window message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Only the title bar close command is intercepted; every other message, WM_CLOSE included,
        ' goes to the base handler.
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of a system command's wParam are used by Windows itself, so
                ' they are masked off before comparing with SC_CLOSE.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    'Mono は ShowDialog で無効になったフォームの Close を無視するため有効にする
                    FrmTop.IstFrmTop.Enabled = True
                    ' Closing the close box shuts down FrmTop instead of this form, and Return
                    ' skips the base handler so this form never handles the close itself.
                    FrmTop.IstFrmTop.Close()
                    Return
                End If
            Case WM_CLOSE
        End Select

        MyBase.WndProc(m)
    End Sub
#End Region

#Region "フォームロード[/2010.07.22]"
    ''' <summary>
    ''' LoadSettings runs before the checkbox array exists, so checkbox events raised during it do
    ''' nothing in PrintButtonEnabled.
    ''' </summary>
    Private Sub FrmRSub_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '1.各種設定
        LoadSettings()

        'コントロール配列の作成
        MakeControlArray()
    End Sub
#End Region

#Region "FrmRSub_Shown[/2010.07.22]"
    ''' <summary>
    ''' The contact check runs after the form is visible, so its message box appears over this form
    ''' rather than before it is drawn.
    ''' </summary>
    Private Sub FrmRSub_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        'メインメニューを非表示に
        _IstFrmRMain.Visible = False

        '2.障害物接触チェック
        CollisionWithObstacle()
    End Sub
#End Region

#Region "FrmRSub_KeyDown[/2010.07.22]"
    Private Sub FrmRSub_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Works because LoadSettings turns on KeyPreview, so the form sees Enter before the
        ' focused control does.
        EnterFocus(sender, e)
    End Sub
#End Region

#Region "btnPrint_Click[/2010.07.30]"
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        PrintStart()


    End Sub
#End Region

#Region "btnAllSelect_Click[/2010.08.02]"
    ''' <summary>
    ''' One button both selects and clears all; PrintButtonEnabled keeps its caption in step with
    ''' the current state.
    ''' </summary>
    Private Sub btnAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllSelectCancel.Click
        CheckAllSelect()
    End Sub
#End Region

#Region "btnPre_Click[/2010.08.02]"
    Private Sub btnPre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPre.Click
        GoBack()
    End Sub
#End Region

#Region "btnSave_Click[/2010.08.02]"
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveFile()
    End Sub
#End Region

#Region "btnGoBackToMainMenu_Click[/2010.08.02]"
    Private Sub btnGoBackToMainMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGoBackToMainMenu.Click
        GoBackToMainMenu()
    End Sub
#End Region

#Region "ckbPrint_CheckedChanged,ckbPrint_Enter,ckbPrint_MouseEnter[/2010.08.02]"
    ''' <summary>
    ''' The cast result is not used; every change simply recalculates the print button state.
    ''' </summary>
    Private Sub ckbPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckb01SekkeiJyouken.CheckedChanged, ckb02InputJyouken.CheckedChanged, ckb03ChidoTension.CheckedChanged, ckb04VariousConditions.CheckedChanged, ckb05LoadCoefficient.CheckedChanged
        Dim ckb As CheckBox = DirectCast(sender, CheckBox)

        PrintButtonEnabled()
    End Sub

    ''' <summary>
    ''' Entering by keyboard and hovering with the mouse show the same help text.
    ''' </summary>
    Private Sub ckbPrint_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckb01SekkeiJyouken.Enter, ckb02InputJyouken.Enter, ckb03ChidoTension.Enter, ckb04VariousConditions.Enter, ckb05LoadCoefficient.Enter
        Dim ckb As CheckBox = DirectCast(sender, CheckBox)

        HelpPrintSelect(ckb)
    End Sub

    Private Sub ckbPrint_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckb01SekkeiJyouken.MouseEnter, ckb02InputJyouken.MouseEnter, ckb03ChidoTension.MouseEnter, ckb04VariousConditions.MouseEnter, ckb05LoadCoefficient.MouseEnter
        Dim ckb As CheckBox = DirectCast(sender, CheckBox)

        HelpPrintSelect(ckb)
    End Sub
#End Region

#Region "dgvSessyokuKentouResult_RowEnter[/2010.08.02]"
    ''' <summary>
    ''' Fires as each row becomes current, including the first row when the grid is filled.
    ''' </summary>
    Private Sub dgvSessyokuKentouResult_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSessyokuKentouResult.RowEnter
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        HelpSyougaibutsuKentou(dgv, e)
    End Sub
#End Region

#Region "rdoTani_CheckedChanged[/2010.08.02]"
    ''' <summary>
    ''' Fires both when SI is checked and when it is unchecked, so rdo.Checked picks SI or CGS
    ''' labels; only the initial tension labels change, and the contact grid keeps the unit chosen
    ''' at load.
    ''' </summary>
    Private Sub rdoPrintSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPrintSI.CheckedChanged
        Dim rdo As RadioButton = DirectCast(sender, RadioButton)
        InisialTensionResultView(rdo.Checked)
    End Sub
#End Region

#Region "rdoTani_Enter,rdoTani_MouseEnter[/2010.08.02]"
    Private Sub rdoTani_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoPrintSI.Enter, rdoPrintCGS.Enter
        Dim rdo As RadioButton = DirectCast(sender, RadioButton)
        HelpTani(rdo)
    End Sub

    Private Sub rdoTani_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoPrintSI.MouseEnter, rdoPrintCGS.MouseEnter
        Dim rdo As RadioButton = DirectCast(sender, RadioButton)
        HelpTani(rdo)
    End Sub
#End Region

#Region "入力補助関係[/2009.10.05]"
    ''' <summary>
    ''' エンターキー押下時のフォーカス移動処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub EnterFocus(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Enter moves focus like Tab, and Shift+Enter moves it backwards.
        If e.KeyCode = Keys.Enter Then
            Dim focusFlg As Boolean = False
            ' Inside the custom grid or a grid combo box editor, Enter is left to the grid itself.
            If TypeOf Me.ActiveControl Is Gslsn08.Win.Forms.DataGridView_Cust OrElse _
                    TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                'DataGridView でEnter 処理する場合は除外する
                focusFlg = True
            End If
            If focusFlg = False Then
                Dim forwardFocus As Boolean = Not (e.Modifiers = Keys.Shift)
                ' Only tab stops are visited, nested containers are searched, and focus wraps from
                ' the last control back to the first.
                Me.SelectNextControl(Me.ActiveControl, forwardFocus, True, True, True)
            End If
        End If

    End Sub
#End Region

#Region "LoadSettings[/2010.07.22]"
    ''' <summary>
    ''' Order matters: the labels and the grid are filled in the input unit first, and setting the
    ''' radio button afterwards raises rdoPrintSI_CheckedChanged, which may redraw the labels.
    ''' </summary>
    Private Sub LoadSettings()
        Icon = My.Resources.icon
        ' Needed so FrmRSub_KeyDown receives Enter before the focused control.
        KeyPreview = True

        '3.初期張力計算結果の設定（単位[入力条件]）
        InisialTensionResultView(_Tani)

        '4.障害物との接触検討結果の設定（単位[入力条件]）
        SessyokuKentouResultView(_Tani)

        '5.印刷単位の設定
        If _Tani Then
            rdoPrintSI.Checked = True
        Else
            rdoPrintCGS.Checked = True
        End If
    End Sub
#End Region

#Region "スタイルの設定[/now]"
    ''' <summary>
    ''' The array order defines the meaning of each index in _PrintItems, so reordering it changes
    ''' what the report receives.
    ''' </summary>
    Private Sub MakeControlArray()
        _AryCheckBoxPrint = New CheckBox() {ckb01SekkeiJyouken, _
                                                ckb02InputJyouken, _
                                                ckb03ChidoTension, _
                                                ckb04VariousConditions, _
                                                ckb05LoadCoefficient}
    End Sub
#End Region

#Region "CollisionWithObstacle[/2010.07.23]"
    ''' <summary>
    ''' Runs for any of the three listed results, not just failures. Every checkbox in gpbPrint is
    ''' cleared, which, now that the array exists, makes PrintButtonEnabled disable the print
    ''' button, and the whole panel is then disabled.
    ''' </summary>
    Private Sub CollisionWithObstacle()
        '計算結果による処理。

        If _CalcResult = Cls.ClsCHR.CalcResult.SessyokuKentouOK OrElse _
                _CalcResult = Cls.ClsCHR.CalcResult.SessyokuKentouNotOK OrElse _
                _CalcResult = Cls.ClsCHR.CalcResult.InitialTensionNotOK Then
            'エラーの場合、印刷パネル中のチェックボックスをすべて外し、グループボックスを無効化する

            For Each ctrl As Control In gpbPrint.Controls
                ' Other control types in the panel are left as they are.
                If TypeOf ctrl Is CheckBox Then
                    DirectCast(ctrl, CheckBox).Checked = False
                End If
            Next

            gpbPrint.Enabled = False

            'メッセージの表示
            PLCMessage.S010TsuriKinsya.MSG_CollisionWithObstacle()
        End If
    End Sub
#End Region

#Region "InisialTensionResultView[/2010.08.02]"
    Private Sub InisialTensionResultView(ByVal si As Boolean)
        ' The calculation object returns one row of results already in the requested unit system.
        Dim drIniTension As DataRow = _IstCalcR.DrIniTension(si)
        ' {0,5} right-aligns the value in a five-character field, so 12.3 becomes " 12.3"; lengths
        ' are always metres, while the tension labels switch between kN and kgf.
        lbInitialShijiJitsutyou.Text = String.Format("{0,5}", drIniTension("初期状態支持線実長【LST2】")) & " [ m ]"
        lblInitialStartShijitenTension.Text = String.Format("{0,5}", drIniTension("初期状態スタート点支持点張力【T1ST】")) & Gslsn08.Sys.MathSn.MyIIF(si, " [kN ]", " [kgf]")
        lblMaxKajyuuShijiJitsutyou.Text = String.Format("{0,5}", drIniTension("最大荷重状態支持線実長【L1TO】")) & " [ m ]"
        lblMaxKajyuuMaxShijitenTension.Text = String.Format("{0,5}", drIniTension("最大荷重状態最大支持点張力【T2MAX】")) & Gslsn08.Sys.MathSn.MyIIF(si, " [kN ]", " [kgf]")
    End Sub
#End Region

#Region "SessyokuKentouResultView[/2010.08.02]"
    Private Sub SessyokuKentouResultView(ByVal si As Boolean)

        '初期条件設定
        Dim dt As DataTable
        ' For a contact OK result the table is always requested with False, for Not OK always with
        ' True; only other results use the unit flag.
        Select Case _CalcResult
            Case Cls.ClsCHR.CalcResult.SessyokuKentouOK
                dt = _IstCalcR.DtSyougaibutsuKentou(False)
            Case Cls.ClsCHR.CalcResult.SessyokuKentouNotOK
                dt = _IstCalcR.DtSyougaibutsuKentou(True)
            Case Else
                dt = _IstCalcR.DtSyougaibutsuKentou(si)
        End Select

        Dim c, r As Integer
        ' Every column name below must exist in the returned table, or the lookup fails.
        With dgvSessyokuKentouResult
            .DataSource = dt

            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)

            'グリッドのスタイルの設定
            For c = 0 To .Columns.Count - 1
                ' Sorting is turned off for each column so the span rows keep their calculated
                ' order.
                .Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable 'ソート方法
            Next

            .Columns("径　間").Width = 121
            .Columns("障害物位置での最大弛度").Width = 148
            .Columns("制限弛度との比較").Width = 113
            .Columns("障害物位置での制限弛度").Width = 152

            ' The result column fills the space left after the four fixed-width columns.
            .Columns("結　果").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            .Columns("径　間").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("障害物位置での最大弛度").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("制限弛度との比較").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("障害物位置での制限弛度").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("結　果").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Only the exact text "Not OK" is painted red; "OK" and other values keep the default
            ' colour.
            For r = 0 To .RowCount - 1
                If .Rows(r).Cells("結　果").Value.ToString = "Not OK" Then
                    .Rows(r).Cells("結　果").Style.ForeColor = Color.Red
                End If
            Next
        End With

    End Sub
#End Region

#Region "GoBack[/2010.07.22]"
    ''' <summary>
    ''' Centres the main form over this one before closing. Example: this form at X=100 with width
    ''' 800 and the main form 600 wide gives 100 + 400 - 300 = 200. Integer division keeps the
    ''' result whole.
    ''' </summary>
    Private Sub GoBack()
        _IstFrmRMain.Visible = True
        _IstFrmRMain.Location = New Point(Location.X + Width \ 2 - _IstFrmRMain.Width \ 2, Location.Y + Height \ 2 - _IstFrmRMain.Height \ 2)
        Me.Close()
    End Sub
#End Region

#Region "GoBackToMainMenu[/2010.07.23]"
    Private Sub GoBackToMainMenu()
        ' Centres FrmTop over this form the same way GoBack centres the main form.
        Dim preLoc As Point = New Point(Location.X + Width \ 2 - FrmTop.IstFrmTop.Width \ 2, Location.Y + Height \ 2 - FrmTop.IstFrmTop.Height \ 2)

        ' This form closes only when the main form's return to the menu answers Yes; any other
        ' answer leaves it open.
        If _IstFrmRMain.GoBackToMainMenu(preLoc) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
#End Region

#Region "SaveFile[/2010.07.23]"
    Private Sub SaveFile()
        Using saveFileDialog As New SaveFileDialog
            With saveFileDialog
                .AddExtension = True
                .DefaultExt = "trk"
                ' The suggested name carries today's date as yyyyMMdd, and the extension is added
                ' automatically if the user leaves it out.
                .FileName = "吊金延線連続径間(" & Date.Now.Date.ToString("yyyyMMdd") & ").trk"
                .Filter = "吊金延線連続径間ファイル(*.trk)|*.trk"
                .Title = "保存先のファイルを選択してください"
                .RestoreDirectory = True
                .OverwritePrompt = True
                .CheckPathExists = True

                'ダイアログを表示する
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The main form's input values are saved, not the displayed results; a False
                    ' return shows the failure message. Cancelling the dialog does nothing.
                    If Gslsn08.Sys.FIOsn.SaveToBinaryFile(_IstFrmRMain.InputValueData, .FileName) Then
                        PLCMessage.Share.MSG_FileSaveOK(.FileName)
                    Else
                        PLCMessage.Share.MSG_FileSaveNotOK()
                    End If
                End If
            End With
        End Using
    End Sub
#End Region

#Region "PrintStart[/2010.11.16]"
    Private Sub PrintStart()
        ' Allows only one report window at a time: a second click while a report is open and not
        ' disposed does nothing.
        If FrmReport.IstFrmReport IsNot Nothing AndAlso Not FrmReport.IstFrmReport.IsDisposed Then Exit Sub

        Dim i As Integer
        ' Captures the checkbox states at click time in the fixed order of _AryCheckBoxPrint.
        For i = 0 To _AryCheckBoxPrint.Length - 1
            _PrintItems(i) = _AryCheckBoxPrint(i).Checked
        Next

        Dim kentouType As Cls.ClsCH.KentouType
        ' Maps the input state 0, 1 or 2 to a report type; any other value leaves kentouType at
        ' the enum's zero value.
        Select Case _IstFrmRMain.InputValueData.J01_jyoutai
            Case 0
                kentouType = Cls.ClsCH.KentouType.InitialTension
            Case 1
                kentouType = Cls.ClsCH.KentouType.BefOrAftKousa
            Case 2
                kentouType = Cls.ClsCH.KentouType.Senzai
        End Select

        'レポート定義
        Using frmRPrintView As New FrmReport(kentouType, "")
            'レポートフォームビューア表示
            frmRPrintView.ShowDialog(Me)
        End Using
    End Sub
#End Region

#Region "CheckAllSelect[2010.07.30]"
    ''' <summary>
    ''' If any box is unchecked, every box is checked; only when all five are already checked are
    ''' they all cleared. Each change raises CheckedChanged, so the button caption updates as it
    ''' goes.
    ''' </summary>
    Private Sub CheckAllSelect()
        If _AryCheckBoxPrint IsNot Nothing Then
            For Each _ckb As CheckBox In _AryCheckBoxPrint
                If _ckb.Checked = False Then
                    For Each ckb2 As CheckBox In _AryCheckBoxPrint
                        ckb2.Checked = True
                    Next
                    Exit Sub
                End If
            Next

            For Each _ckb As CheckBox In _AryCheckBoxPrint
                _ckb.Checked = False
            Next
        End If
    End Sub
#End Region

#Region "PrintButtonEnabled[2010.07.30]"
    ''' <summary>
    ''' Example: with two of five boxes checked, allCheckFlg ends False and notAllCheckFlg True, so
    ''' the caption reads select all and printing stays enabled; with none checked, printing is
    ''' disabled.
    ''' </summary>
    Private Sub PrintButtonEnabled()
        If _AryCheckBoxPrint IsNot Nothing Then
            Dim allCheckFlg As Boolean = True
            Dim notAllCheckFlg As Boolean = False

            For i As Integer = 0 To _AryCheckBoxPrint.Length - 1
                If _AryCheckBoxPrint(i).Checked = False Then
                    allCheckFlg = False
                Else
                    notAllCheckFlg = True
                End If
            Next

            If allCheckFlg = True Then
                btnAllSelectCancel.Text = "全解除"
                btnPrint.Enabled = True
            ElseIf notAllCheckFlg = True Then
                btnAllSelectCancel.Text = "全選択"
                btnPrint.Enabled = True
            Else
                btnAllSelectCancel.Text = "全選択"
                btnPrint.Enabled = False
            End If
        End If
    End Sub
#End Region

#Region "HelpTani,HelpPrintSelect,HelpSyougaibutsuKentou[2010.07.30]"
    ''' <summary>
    ''' A control that matches neither radio button clears the help box, because helpStr starts
    ''' empty.
    ''' </summary>
    Private Sub HelpTani(ByVal ctrl As Control)
        Dim helpStr As String = ""

        If ctrl.Equals(rdoPrintSI) Then
            helpStr = "　<<表示（印刷）単位の切替>>" & Environment.NewLine
            helpStr &= Environment.NewLine
            helpStr &= "　SI単位系[kN]で表示（印刷）する。"
        ElseIf ctrl.Equals(rdoPrintCGS) Then
            helpStr = "　<<表示（印刷）単位の切替>>" & Environment.NewLine
            helpStr &= Environment.NewLine
            helpStr &= "　CGS単位系[kgf]で表示（印刷）する。"
        End If

        rtxtHelp.Text = helpStr
    End Sub

    ''' <summary>
    ''' Each checkbox gets a fixed title and a one-line hint; any other control empties the help
    ''' box.
    ''' </summary>
    Private Sub HelpPrintSelect(ByVal ctrl As Control)
        Dim helpStr As String = ""

        If ctrl.Equals(ckb01SekkeiJyouken) Then
            helpStr = "　<<鉄塔縦断条件>>" & Environment.NewLine
            helpStr &= Environment.NewLine
            helpStr &= "　鉄塔縦断条件を印刷する場合、チェックを入れる"
        ElseIf ctrl.Equals(ckb02InputJyouken) Then
            helpStr = "　<<入力条件>>" & Environment.NewLine
            helpStr &= Environment.NewLine
            helpStr &= "　入力条件を印刷する場合、チェックを入れる"
        ElseIf ctrl.Equals(ckb03ChidoTension) Then
            helpStr = "　<<弛度張力>>" & Environment.NewLine
            helpStr &= Environment.NewLine
            helpStr &= "　弛度張力計算書を印刷する場合、チェックを入れる"
        ElseIf ctrl.Equals(ckb04VariousConditions) Then
            helpStr = "　<<各種状況>>" & Environment.NewLine
            helpStr &= Environment.NewLine
            helpStr &= "　各種状況の計算書を印刷する場合、チェックを入れる"
        ElseIf ctrl.Equals(ckb05LoadCoefficient) Then
            helpStr = "　<<負荷係数>>" & Environment.NewLine
            helpStr &= Environment.NewLine
            helpStr &= "　負荷係数計算書を印刷する場合、チェックを入れる"
        End If

        rtxtHelp.Text = helpStr

    End Sub

    ''' <summary>
    ''' The row index comes from the grid event, so the text describes the row just entered, not the
    ''' row being left.
    ''' </summary>
    Private Sub HelpSyougaibutsuKentou(ByVal ctrl As Control, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim helpStr As String = ""

        If ctrl.Equals(dgvSessyokuKentouResult) Then
            helpStr = "　<<障害物との接触検討結果>>" & Environment.NewLine
            helpStr &= Environment.NewLine
            helpStr &= "　結果が【Not OK】の径間は障害物に接触" & Environment.NewLine & Environment.NewLine

            Dim kekka As String = CType(ctrl, DataGridView).Rows(e.RowIndex).Cells("結　果").Value.ToString

            If kekka = "OK" Then
                helpStr &= "　選択中の径間【" & CType(ctrl, DataGridView).Rows(e.RowIndex).Cells("径　間").Value.ToString & "】では障害物との接触はありません"
            ElseIf kekka = "Not OK" Then
                helpStr &= "　選択中の径間【" & CType(ctrl, DataGridView).Rows(e.RowIndex).Cells("径　間").Value.ToString & "】では障害物と接触しています" & Environment.NewLine
                helpStr &= "　【最大支持点張力】を大きくして再検討してください"
            ElseIf kekka = "―――" Then

            End If
        End If

        rtxtHelp.Text = helpStr

    End Sub
#End Region

End Class
