' Holds the main form's control fields, its DataView and DataRow arrays, its read-only properties
' and its event handlers. The constructor stores the control code and line name and registers the
' form as the shared instance. It then loads the wire, power-line and ensen tables through ClsDB
' before calling MakeSouce, ControlSettings and Dgv01Settings. Load runs Settings and TaniSettings
' with _FlagLoading raised. Each button, key and combo-box handler passes its work to one method
' of the class, and a system-menu close closes FrmTop instead of this form.
Imports TsuriKinsya.Cls

Partial Public Class FrmRMain
    Inherits System.Windows.Forms.Form

#Region "コントロール"

    Private WithEvents gpbFile As System.Windows.Forms.GroupBox
    Private WithEvents btnFileSave As System.Windows.Forms.Button
    Private WithEvents btnFileOpen As System.Windows.Forms.Button
    Private WithEvents gpb01 As System.Windows.Forms.GroupBox
    Private WithEvents btnCalc As System.Windows.Forms.Button
    Private WithEvents btnGoBackMainMenu As System.Windows.Forms.Button
    Private WithEvents btnSankouzu01 As System.Windows.Forms.Button

#End Region

#Region "変数"

    '**********クラス参照**********

    '**********データソース,DataView**********
    ''' <summary>
    ''' VB array bounds are upper indexes: (2) gives three elements, 0 to 2, and (3) gives four, 0
    ''' to 3.
    ''' </summary>
    Private _AryTT_WRDv(2) As DataView
    Private _AryTT_PLDv(2) As DataView
    Private _AryEN_WRDv(3) As DataView
    Private _AryEN_PLDv(3) As DataView
    Private _AryTK_WRDv(2) As DataView
    Private _AryTK_PLDv(2) As DataView

    '**********Dictionary**********
    Private _DicLbl01 As Dictionary(Of Integer, Label)

    '**********入力値**********

    '**********ファイル**********
    Private _AryDrOpenFileTT_Line(2) As DataRow
    ''' <summary>
    ''' Four rows, the same count as the EN DataView arrays; the TT and TK row arrays hold three
    ''' each.
    ''' </summary>
    Private _AryDrOpenFileEN_Line(3) As DataRow
    Private _AryDrOpenFileTK_Line(2) As DataRow
    ''' <summary>
    ''' True only while FrmRMain_Load runs Settings and TaniSettings, so code reached in that window
    ''' can tell setup apart from later user changes.
    ''' </summary>
    Private _FlagLoading As Boolean = False

    Private _LoadFilePath As String = ""

    '**********計算関連**********

    '**********コントロール関連**********

    '**********フォームタイトル**********

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Returns whatever instance the most recent constructor call stored, so a newer FrmRMain
    ''' replaces an older one here.
    ''' </summary>
    Public Shared ReadOnly Property IstFrmRMain As FrmRMain
        Get
            Return _IstFrmRMain
        End Get
    End Property
    Public ReadOnly Property IsInputTani As Boolean
        Get
            ' Depends on rdoSi alone: checked gives True, anything else gives False.
            Return rdoSi.Checked
        End Get
    End Property
    Public ReadOnly Property LineName As String
        Get
            Return _LineName
        End Get
    End Property
    Public ReadOnly Property DtEnsen As DataTable
        Get
            ' DataTable.Copy gives callers a separate table, so their edits never reach _dtEnsen.
            Return _dtEnsen.Copy
        End Get
    End Property
    Public ReadOnly Property InputValueData As Cls.ClsDataRenzoku
        Get
            Return _InputValueData
        End Get
    End Property
    Public ReadOnly Property IstCalcR As Cls.ClsCalcR
        Get
            Return _IstCalcR
        End Get
    End Property
    Public ReadOnly Property LoadFilePath As String
        Get
            Return _LoadFilePath
        End Get
    End Property


    Private ReadOnly Property FormTitle As String
        Get
            Return _FormTitle
        End Get
    End Property

#End Region

#Region "イベント"

    Public Sub New(ByVal controlCode As String, ByVal lineName As String)

        InitializeComponent()

        '外部変数設定
        _ControlCode = controlCode
        _LineName = lineName

        ' Stored before the data loading and setup calls below, so anything reaching the form
        ' through IstFrmRMain during setup finds it.
        _IstFrmRMain = Me
        _IstFrmTop = FrmTop.IstFrmTop

        Me.StartPosition = FormStartPosition.CenterParent

        ' The designer's Text is kept as the base title that FormTitle returns.
        _FormTitle = Me.Text

        'データソースのロード
        _dtWR = ClsDB.GetWireDt
        _dtPL = ClsDB.GetPowerLineDt
        ' Only the ensen table is fetched per control code; the wire and power-line tables take no
        ' argument.
        _dtEnsen = ClsDB.GetEnsenDt(_ControlCode)

        ' The menu check starts from the saved AutoSaveR setting.
        tspAutoSaveSetting.Checked = My.Settings.AutoSaveR

        MakeSouce()
        ControlSettings()
        Dgv01Settings()

    End Sub

    <Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of a system command are used by Windows itself, so they are
                ' masked off before comparing; for example &HF062 And &HFFF0 gives &HF060,
                ' SC_CLOSE.
                Select Case (m.WParam.ToInt32 And &HFFF0)
                    Case SC_CLOSE
                        'Mono は ShowDialog で無効になったフォームの Close を無視するため有効にする
                        FrmTop.IstFrmTop.Enabled = True
                        FrmTop.IstFrmTop.Close()
                        ' Exit Sub keeps the message from MyBase.WndProc, so this form's default
                        ' close never runs; closing is left to FrmTop.
                        Exit Sub
                End Select

            Case WM_CLOSE
        End Select
        ' Every message not handled above, including WM_CLOSE, goes to the default window
        ' procedure.
        MyBase.WndProc(m)
    End Sub

    Private Sub FrmRMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        _FlagLoading = True
        Settings()
        TaniSettings(cfgFrmRMain.Default.TaniR)
        _FlagLoading = False
    End Sub

    Private Sub FrmRMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' FrmTop is hidden only once this form is on screen, not in the constructor.
        _IstFrmTop.Visible = False
    End Sub

    '**********エンターでフォーカス移動**********
    Private Sub FrmRMain_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        EnterFocus(sender, e)
    End Sub

    '**********ファイルセーブ**********
    Private Sub FileSave_Click(sender As Object, e As EventArgs) Handles btnFileSave.Click
        SaveFile()
    End Sub

    '**********ファイルオープン**********
    Private Sub FileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click
        OpenFile()
    End Sub

    '**********参考図表示**********
    Private Sub btnZu_Click(sender As Object, e As EventArgs) Handles btnSankouzu01.Click, btnJyoukenZu01.Click
        ' DirectCast throws if the sender is not a Button; only the two button Click events are
        ' wired here.
        Dim btn As Button = DirectCast(sender, Button)
        OpenShowPicture(btn)
    End Sub

    '**********メインメニューに戻る**********
    Private Sub btnGoBackMainMenu_Click(sender As Object, e As EventArgs) Handles btnGoBackMainMenu.Click
        GoBackToMainMenu()
    End Sub

    '**********計算開始**********
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        CalcStart()
    End Sub


    '**********データソースチェンジ**********
    Private Sub cmbTenkaijiS02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTTS02_ShijiRD.SelectedIndexChanged, cmbTTS02_HuzokuRDN.SelectedIndexChanged
        ' The cast needs the sender to be a ComboBox_Cust, which holds for the two combo boxes
        ' wired to this handler.
        Dim cmb As Gslsn08.Win.Forms.ComboBox_Cust = DirectCast(sender, Gslsn08.Win.Forms.ComboBox_Cust)
        TenkaiDataSourceChange(cmb)
    End Sub

#End Region

End Class
