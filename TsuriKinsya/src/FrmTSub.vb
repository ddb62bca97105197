' Runs the single-span screen. It shows the initial calculation results that the main menu's
' shared calculation object already holds, takes a span length, runs the sag and tension
' calculation, and displays those results. It also prints a report and saves the main menu's input
' data to a file. The main form instance, its calculation object and its input-unit flag are read
' once in the constructor, and every display method uses them. On Load, InitialCalcResultView must
' run before LoadSettings, because LoadSettings enables printing and the result group from the
' safety-factor flag that InitialCalcResultView sets.
Imports Cls.ClsMy
Imports Cls.ClsCH
Imports Gslsn08.Sys
Imports Gslsn08.Sys.MathSn
Imports Gslsn08
Imports Gslsn08.Win.Forms

''' <summary>
''' 単独径間
''' </summary>
''' <remarks></remarks>
Public Class FrmTSub
    ''' <summary>
    ''' Taken from FrmTMain.IstFrmTMain in the constructor, so the main menu instance must already
    ''' exist when this form is created.
    ''' </summary>
    Private _IstFrmTMain As FrmTMain 'メインメニュー
    ''' <summary>
    ''' Shared with the main menu, so the initial results and the sag/tension results read here come
    ''' from the main menu's calculation object.
    ''' </summary>
    Private _IstCalcT As Cls.ClsCalcT   '吊金単独径間計算クラス
    ''' <summary>
    ''' True means SI input (kN) and False means CGS input (kgf); the display methods use it to
    ''' choose row 0 (True) or row 1 (False) of the calculation data tables.
    ''' </summary>
    Private _Tani As Boolean    '入力単位

    'シングルトン
    Private Shared _IstFrmTSub As FrmTSub
    ''' <summary>
    ''' Returns the most recently constructed instance, which the constructor sets; it is Nothing
    ''' until the first construction.
    ''' </summary>
    Public Shared ReadOnly Property IstFrmTSub() As FrmTSub
        Get
            Return _IstFrmTSub
        End Get
    End Property

    '径間長
    Public ReadOnly Property Span() As String
        Get
            Return Me.txtSpan.Text
        End Get
    End Property

    '印刷用データーの単位系
    Public ReadOnly Property IsPrintTani() As Boolean
        Get
            ' True when SI printing is selected; LoadSettings preselects it to match the input
            ' unit.
            Return Me.rdoPrintSI.Checked
        End Get
    End Property

    '支持線の安全率をクリアしているか
    Private _ShijisenAnzenritsuResult As Boolean
    ''' <summary>
    ''' Set only in InitialCalcResultView: True when the generated safety factor sf' is strictly
    ''' greater than the required sf, otherwise False.
    ''' </summary>
    Private ReadOnly Property IsShijisenAnzenritsuResult() As Boolean
        Get
            Return _ShijisenAnzenritsuResult
        End Get
    End Property

    Public Sub New()
        Me.InitializeComponent()

        _IstFrmTSub = Me

        'メインメニュー
        Me._IstFrmTMain = FrmTMain.IstFrmTMain
        'クラス
        Me._IstCalcT = Me._IstFrmTMain.IstCalcT

        'スタートポジション
        Me.StartPosition = FormStartPosition.CenterParent

        '入力単位
        Me._Tani = Me._IstFrmTMain.IsInputTani
    End Sub

#Region "ウィンドウズメッセージ"
    Const WM_CLOSE As Integer = &H10   'ウィンドウを閉じるメッセージ
    Const WM_SYSCOMMAND As Integer = &H112 'イベントのメッセージID

    Private Const SC_CLOSE As Integer = &HF060  'ウィンドウを閉じるメッセージ

    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            ' The title-bar close button closes the top form instead of this one, and Return skips
            ' MyBase.WndProc, so this form never handles that close itself.
            Case WM_SYSCOMMAND
                'タイトルバーのボタンが押された場合
                Select Case (m.WParam.ToInt32 And &HFFF0)
                    '閉じるボタン押下
                    Case SC_CLOSE
                        'Top Formを終了する(=全てのFormを終了)
                        'Mono は ShowDialog で無効になったフォームの Close を無視するため有効にする
                        FrmTop.IstFrmTop.Enabled = True
                        Call FrmTop.IstFrmTop.Close()
                        Return
                End Select
            ' WM_CLOSE gets no special handling and falls through to the base procedure.
            Case WM_CLOSE
        End Select
        MyBase.WndProc(m)
    End Sub
#End Region

    Private Sub FrmTSub_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期計算結果一覧表の表示をする
        Call InitialCalcResultView()

        '設定の読み込み
        Call LoadSettings()
    End Sub

    ''' <summary>
    ''' The main menu is hidden only once this form is visible, so no moment passes with neither
    ''' window on screen.
    ''' </summary>
    Private Sub FrmTSub_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'メインメニューを非表示にする
        Me._IstFrmTMain.Visible = False
    End Sub

    ''' <summary>
    ''' Form-level KeyDown receives control keystrokes because LoadSettings sets KeyPreview to True.
    ''' </summary>
    Private Sub FrmTSub_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Call Me.EnterFocus(sender, e)
    End Sub

    '弛度張力計算および再設定ボタン
    Private Sub btnChidoTyouryoku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalc.Click, btnReSetting.Click
        ' One handler serves two buttons; the sender is compared by reference to decide whether to
        ' calculate or to unlock the span for re-entry.
        Dim btnClick As Button = DirectCast(sender, Button)

        If btnClick.Equals(Me.btnCalc) Then
            'クリックされたボタンが<弛度張力計算開始>ボタン
            Call CalcChidoTyouryoku()

        ElseIf btnClick.Equals(Me.btnReSetting) Then
            'クリックされたボタンが<径間長再設定>ボタン
            Call ChidoTyouryokuControlSettings(False)
        End If
    End Sub

    '印刷ボタン
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        '印刷する
        Call PrintStart()
    End Sub

    '保存ボタン
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Call SaveFile()
    End Sub

    '前へボタン
    Private Sub btnPre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPre.Click
        Call GoBack()
    End Sub

    Private Sub btnGoBackToMainMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGoBackToMainMenu.Click
        Call GoBackToMainMenu()
    End Sub

    '径間Leave
    Private Sub txtSpan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpan.Leave
        ' When leaving the span box, its value is range-checked and truncated before any
        ' calculation can read it.
        Dim checkTextbox As TextBox_Cust = DirectCast(sender, TextBox_Cust)
        'チェック
        Call CheckInputScope(checkTextbox)
    End Sub

    '径間Enter
    Private Sub txtSpan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpan.Enter
        Dim txtEnter As TextBox_Cust = DirectCast(sender, TextBox_Cust)

        Call NotFormatString(txtEnter)

        'ヘルプメッセージ
        Call HelpMsg(txtEnter)
    End Sub

    '印刷単位Enter
    Private Sub rdoPrintTani_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoPrintCGS.Enter, rdoPrintSI.Enter
        Dim rdoEnter As RadioButton = DirectCast(sender, RadioButton)

        'ヘルプメッセージ
        Call HelpMsg(rdoEnter)
    End Sub

    '弛度張力計算結果パネルの枠線
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub pnlChidoTyouryokuResult_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlChidoTyouryokuResult.Paint
        ' Draws an etched 3D border over the panel's full client size on each repaint.
        ControlPaint.DrawBorder3D(e.Graphics, 0, 0, Me.pnlChidoTyouryokuResult.Width, Me.pnlChidoTyouryokuResult.Height, Border3DStyle.Etched, Border3DSide.All)
    End Sub

#Region "画面用メソッド"
    ''' <summary>
    ''' フォーカス移動
    ''' </summary>
    ''' <param name="sender">キーイベントが発生するコントロール</param>
    ''' <param name="e">キーイベント</param>
    ''' <remarks></remarks>
    Private Sub EnterFocus(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter moves focus like Tab, and Shift+Enter moves backward. Only Shift alone counts as
        ' backward, so Ctrl+Shift+Enter still moves forward. Grids and their combo-box editors are
        ' excluded so that Enter keeps its grid behaviour there.
        If e.KeyCode = Keys.Enter Then
            'アクティブコントロールがデータグリッドか
            Dim isActiveControlDataGrid As Boolean = False
            If TypeOf Me.ActiveControl Is DataGridView_Cust OrElse TypeOf Me.ActiveControl Is System.Windows.Forms.DataGridViewComboBoxEditingControl Then
                isActiveControlDataGrid = True
            End If
            'データグリッドの中じゃなかったら
            If Not isActiveControlDataGrid Then
                'シフトキーが押されていない時
                Dim isForward As Boolean = (e.Modifiers <> Keys.Shift)
                'フォーカス移動
                Call Me.SelectNextControl(Me.ActiveControl, isForward, True, True, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 初期計算結果を初期計算結果パネルに取得・表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitialCalcResultView()
        'データロウ
        Dim data As DataRow
        ' Row 0 holds the SI values and row 1 the CGS values.
        If Me._Tani Then
            data = Me._IstCalcT.DtInitialCalcData(True).Rows(0)
        Else
            data = Me._IstCalcT.DtInitialCalcData(True).Rows(1)
        End If

        '表示

        'δ
        Me.lblDelta.Text = Me.lblDelta.Text.Replace("@.@@@@", Me._IstCalcT.DtInitialCalcData(True).Rows(1).Item("単位断面積当たり重量(δ)").ToString)
        'f1
        Me.lblF1.Text = Me.lblF1.Text.Replace("@.@@@", data.Item("単位断面積当たり張力 (f1)").ToString).Replace("kgf/mm²", MyIIF(Me._Tani, "kN/mm²", "kgf/mm²"))
        'qs
        Me.lblQs.Text = data.Item("最大荷重時負荷係数(qs)").ToString
        'qk
        Me.lblQk.Text = data.Item("作業状態負荷係数(qk)").ToString
        'sf
        Select Case Me._IstFrmTMain.InputValueData.Shijisen
            ' Support-line type 0 labels the title as rope and 1 as power line; any other value
            ' leaves the "@@@" placeholder in the text.
            Case 0
                Me.lblSfTitle.Text = Me.lblSfTitle.Text.Replace("@@@", "ロープ")
            Case 1
                Me.lblSfTitle.Text = Me.lblSfTitle.Text.Replace("@@@", "電力線")
        End Select
        Me.lblSf.Text = Me._IstFrmTMain.InputValueData.Shijisen_Anzenritsu
        'sf'
        Select Case Me._IstFrmTMain.InputValueData.Shijisen
            Case 0
                Me.lblSfDashTitle.Text = Me.lblSfDashTitle.Text.Replace("@@@", "ロープ")
            Case 1
                Me.lblSfDashTitle.Text = Me.lblSfDashTitle.Text.Replace("@@@", "電力線")
        End Select
        Me.lblSfDash.Text = data.Item("支持線発生安全率(sf')").ToString

        'Sfの比較
        Dim tmpSfDash As Decimal = Convert.ToDecimal(Me.lblSfDash.Text)

        ' Example: sf'=4.5 and sf=4.0 gives the OK text in normal colour and sets the flag True.
        ' sf'=4.0 with sf=4.0 takes the Else branch, where ">" becomes "≦" and "OK" becomes "Not
        ' OK", in red, and the flag is False.
        If tmpSfDash > Convert.ToDecimal(Me.lblSf.Text) Then
            'sf' > sf
            Me.lblSfResult.Text = Me.lblSfResult.Text.Replace("@@1", Me.lblSfDash.Text).Replace("@@2", Me.lblSf.Text)
            Me.lblSfResult.ForeColor = SystemColors.ControlText
            _ShijisenAnzenritsuResult = True
        Else
            'sf' = sf
            'sf' < sf
            Me.lblSfResult.Text = Me.lblSfResult.Text.Replace("@@1", Me.lblSfDash.Text).Replace("@@2", Me.lblSf.Text).Replace(">", "≦").Replace("OK", "Not OK")
            Me.lblSfResult.ForeColor = Color.Red
            _ShijisenAnzenritsuResult = False
        End If
    End Sub

    ''' <summary>
    ''' 設定の読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadSettings()
        'アイコン
        Me.Icon = My.Resources.icon
        'キープレビュー
        Me.KeyPreview = True

        ' The print-unit radio button and the tension unit labels follow the input unit; the user
        ' can still switch the print unit afterwards.
        If Me._Tani Then
            '入力単位[SI単位系 kN]

            '印刷当たりの単位系→SI単位系
            Me.rdoPrintSI.Checked = True
            '計算結果の単位
            Me.lblTTani.Text = "[kN ]"
            Me.lblTDashTani.Text = "[kN ]"
        Else
            '入力単位[CGS単位系 kgf]

            '印刷当たりの単位系→CGS単位系
            Me.rdoPrintCGS.Checked = True
            '計算結果の単位
            Me.lblTTani.Text = "[kgf]"
            Me.lblTDashTani.Text = "[kgf]"
        End If

        ' The backing field defaults to False, so this branch is only right after
        ' InitialCalcResultView has run.
        If Me.IsShijisenAnzenritsuResult Then
            'クリアしている場合

            Me.btnPrint.Enabled = True
            Me.gpbChidoTyouryokuResult.Enabled = True
        Else
            'クリアしていない場合

            Me.btnPrint.Enabled = False
            Me.gpbChidoTyouryokuResult.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 前へ戻る
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GoBack()
        'メインメニューへ
        Me._IstFrmTMain.Visible = True
        'メインメニューの位置を設定する
        Me._IstFrmTMain.Location = New Point(Me.Location.X + ((Me.Width \ 2) - (Me._IstFrmTMain.Width \ 2)), Me.Location.Y + ((Me.Height \ 2) - (Me._IstFrmTMain.Height \ 2)))
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' メインメニューへ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GoBackToMainMenu()
        ' Computes a position that centres the top form over this one, but this form closes only
        ' if the main menu's confirmation returns Yes.
        Dim frmTopLocation As New System.Drawing.Point(Me.Location.X + ((Me.Width \ 2) - (FrmTop.IstFrmTop.Width \ 2)), Me.Location.Y + ((Me.Height \ 2) - (FrmTop.IstFrmTop.Height \ 2)))
        If Me._IstFrmTMain.GoBackToMainMenu(frmTopLocation) = Windows.Forms.DialogResult.Yes Then
            Call Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' 範囲チェック
    ''' </summary>
    ''' <param name="targetTextbox">チェックするテキストボックス</param>
    ''' <remarks></remarks>
    Private Sub CheckInputScope(ByVal targetTextbox As TextBox)
        'チェック値
        Dim CheckMin As String = "0.0"
        ' Only txtSpan gets real limits below; the defaults apply to any other box passed in.
        Dim CheckMax As String = "0"
        '有効桁数
        Dim ketacount As Integer = 0
        'テキストボックスのformat
        Dim formatStr As String = "0"

        If targetTextbox Is Me.txtSpan Then
            ' The span must be 10 to 2000 with no decimal places, which matches the help text
            ' shown in HelpMsg.
            CheckMin = "10" : CheckMax = "2000" : ketacount = 0 : formatStr = "0"
        End If

        'チェック
        Call Check.CheckValueScope(targetTextbox, CheckMin, CheckMax, False, True)

        ' Empty text is skipped so that Decimal.Parse is never given an empty string.
        If targetTextbox.Text <> "" Then
            '有効桁数にて切り捨て
            targetTextbox.Text = MyRoundDown(Decimal.Parse(targetTextbox.Text), ketacount, False, "").ToString(formatStr)
        End If
    End Sub

    ''' <summary>
    ''' 弛度張力を計算する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcChidoTyouryoku()
        '径間長未入力チェック
        If String.IsNullOrEmpty(Me.txtSpan.Text) Then
            ' With no span entered, focus returns to the box, a no-input message is shown, and
            ' nothing is calculated.
            Me.txtSpan.Select()
            PLCMessage.Share.MSG_NoInput(Me.txtSpan.Name2)
            Exit Sub
        End If


        '弛度張力の計算
        If Me._IstCalcT.CalcChidoTension(Convert.ToInt32(Me.txtSpan.Text)) Then
            '正常終了の場合

            '計算結果をViewに表示する
            Call ChidoTyouryokuControlSettings(True)
            Call ChidoTCalcResultView()
            Me.btnPrint.Select()
        End If
    End Sub

    ''' <summary>
    ''' 【弛度張力開始計算結果】表示のコントロールの状態
    ''' </summary>
    ''' <param name="calcEnd">計算終了フラグ</param>
    ''' <remarks></remarks>
    Private Sub ChidoTyouryokuControlSettings(ByVal calcEnd As Boolean)
        'レイアウトの一時停止
        Call Me.pnlChidoTyouryokuResult.SuspendLayout()

        ' True locks the span and enables the result panel and print group. False unlocks the span
        ' for re-entry, disables them, and blanks the previous results.
        If calcEnd Then
            '計算終了
            Me.txtSpan.ReadOnly = True
            Me.txtSpan.BackColor = readOnlyColor
            Me.btnReSetting.Enabled = True
            Me.btnCalc.Enabled = False
            Me.pnlChidoTyouryokuResult.Enabled = True
            Me.gpbPrint.Enabled = True
        Else
            '再設定
            Me.txtSpan.ReadOnly = False
            Me.txtSpan.BackColor = Color.White
            Me.btnReSetting.Enabled = False
            Me.btnCalc.Enabled = True
            Me.pnlChidoTyouryokuResult.Enabled = False

            Dim c As Control
            For Each c In Me.pnlChidoTyouryokuResult.Controls
                If TypeOf c Is Label Then
                    ' Only labels whose Tag contains "リセット" are blanked to "―――"; untagged labels
                    ' such as captions keep their text.
                    If Not (c.Tag Is Nothing) AndAlso c.Tag.ToString.Contains("リセット") Then
                        DirectCast(c, Label).Text = "―――"
                    End If
                End If
            Next
            Me.gpbPrint.Enabled = False
        End If

        '選択
        Call Me.txtSpan.Select()

        'レイアウトの再開
        Call Me.pnlChidoTyouryokuResult.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' 弛度張力計算結果を【弛度張力開始計算結果】に表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChidoTCalcResultView()
        'データロウ
        Dim data As DataRow
        ' The same row convention as the initial results: row 0 for SI and row 1 for CGS.
        If Me._Tani Then
            data = Me._IstCalcT.DtChidoTensionCalcData(True).Rows(0)
        Else
            data = Me._IstCalcT.DtChidoTensionCalcData(True).Rows(1)
        End If

        '表示
        'Dmax
        Me.lblDmax.Text = data.Item("最大負荷時弛度(Dmax)").ToString
        'Lmax
        Me.lblLmax.Text = data.Item("最大負荷時横振れ巾(Lmax)").ToString
        'd
        Me.lblD.Text = data.Item("無負荷時弛度(d)").ToString
        'd'
        Me.lblDDash.Text = data.Item("作業時弛度(d')").ToString
        'T
        Me.lblT.Text = data.Item("無負荷時張力(T)").ToString
        'T'
        Me.lblTDash.Text = data.Item("作業時張力(T')").ToString
        'L'
        Me.lblLDash.Text = data.Item("作業時横振れ巾(L')").ToString

    End Sub

    ''' <summary>
    ''' ファイルの保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveFile()
        Using sfd As New SaveFileDialog
            With sfd
                .AddExtension = True
                .DefaultExt = "ttk"
                ' The default file name embeds today's date as yyyyMMdd, and the ttk extension is
                ' added if the user omits it.
                .FileName = "吊金延線単独径間(" & Date.Now.Date.ToString("yyyyMMdd") & ").ttk"
                .Filter = "吊金延線単独径間ファイル(*.ttk)|*.ttk"
                .Title = "保存先のファイルを選択してください"
                .RestoreDirectory = True
                .OverwritePrompt = True
                .CheckPathExists = True

                'ダイアログを表示する
                If .ShowDialog() = DialogResult.OK Then
                    'OKボタンがクリックされたとき、選択されたファイルに保存する
                    If Sys.FIOsn.SaveToBinaryFile(Me._IstFrmTMain.InputValueData, sfd.FileName) Then
                        PLCMessage.Share.MSG_FileSaveOK(sfd.FileName)
                    Else
                        PLCMessage.Share.MSG_FileSaveNotOK()
                    End If
                End If
            End With
        End Using
    End Sub

    Private Sub PrintStart()
        ' If a report form instance exists and is not disposed, printing does nothing, so a second
        ' report window is never opened.
        If Not (FrmReport.IstFrmReport Is Nothing) Then
            If Not (FrmReport.IstFrmReport.IsDisposed) Then
                Exit Sub
            End If
        End If

        ' The annotation dialog comes first; its text goes to the report form only if the user
        ' confirms with OK.
        Using dlg As New Cls.dlgTyuusyaku
            If dlg.ShowDialog(Me) = DialogResult.OK Then
                Using frm As New FrmReport(KentouType.Ken_Tanmonosu, dlg.Chusyaku)
                    Call frm.ShowDialog(Me)
                End Using
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Builds the help text for the focused control; for any other control the help box is cleared
    ''' to an empty string.
    ''' </summary>
    Private Sub HelpMsg(ByVal ctrl As Control)
        Dim msg As String = ""

        If ctrl.Equals(Me.txtSpan) Then
            msg = "　<<径間長(S)>>" & System.Environment.NewLine
            msg = msg & "" & System.Environment.NewLine
            msg = msg & "　径間長(S)を入力" & System.Environment.NewLine
            msg = msg & "　【入力可能範囲：10～2000】"
        ElseIf ctrl.Equals(Me.rdoPrintSI) Then
            msg = "　<<印刷単位の切替>>" & System.Environment.NewLine
            msg = msg & System.Environment.NewLine
            msg = msg & "　SI単位系 [kN]で印刷する。"
        ElseIf ctrl.Equals(Me.rdoPrintCGS) Then
            msg = "　<<印刷時の単位系>>" & System.Environment.NewLine
            msg = msg & System.Environment.NewLine
            msg = msg & "　CGS単位系 [kgf]で印刷する。"
        End If

        '表示
        Me.rtxtHelp.Text = msg
    End Sub
#End Region
End Class
