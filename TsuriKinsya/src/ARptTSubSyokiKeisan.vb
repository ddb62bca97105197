' Prints the initial calculation results as a small two-column A4 table of grey heading cells
' beside value cells. The constructor captures the main form, its calculator, the result table and
' the unit flag. When the report run begins, the ReportStart handler calls InitialCalcView.
' InitialCalcView fills placeholders in the designer texts from one result row and the main form's
' input data. It then compares the generated and allowed support-line safety factors and writes OK
' or NotOK. FrmTMain.IstFrmTMain and FrmTSub.IstFrmTSub must already be set before an instance is
' built.
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 
Imports Cls

''' <summary>
''' Report section for the initial calculation results, printed in kN or kgf depending on the unit
''' flag read at construction.
''' </summary>
Public Class ARptTSubSyokiKeisan
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region " Windows Form デザイナで作成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows Form デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmTMain = FrmTMain.IstFrmTMain
        ' FrmTMain.IstFrmTMain must already refer to a form here, since this line reads through it
        ' at once.
        _IstCalcT = _IstFrmTMain.IstCalcT
        ' Results are read once here, so the report shows the data as of construction, not as of
        ' printing. Rows 0 and 1 must both exist.
        _dtInitialResult = _IstCalcT.DtInitialCalcData(True)
        ' The flag is also captured only once, so changing the unit choice after construction does
        ' not affect this instance.
        _PrintTani = FrmTSub.IstFrmTSub.IsPrintTani
    End Sub

    'ActiveReport3 は、Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'デザイナで必要です。
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    'メモ: 以下のプロシージャは Windows Form デザイナで必要です。
    'Windows Form デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptTSubSyokiKeisan))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.txtSfColumn = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.txtDel1 = New DataDynamics.ActiveReports.TextBox
        Me.txtF1 = New DataDynamics.ActiveReports.TextBox
        Me.txtQs = New DataDynamics.ActiveReports.TextBox
        Me.txtQk = New DataDynamics.ActiveReports.TextBox
        Me.txtSf = New DataDynamics.ActiveReports.TextBox
        Me.txtSfDash = New DataDynamics.ActiveReports.TextBox
        Me.txtSfResult = New DataDynamics.ActiveReports.TextBox
        Me.txtDs = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.txtShiyouJyoukenTitle = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfDash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSfResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiyouJyoukenTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.txtSfColumn, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.txtDel1, Me.txtF1, Me.txtQs, Me.txtQk, Me.txtSf, Me.txtSfDash, Me.txtSfResult, Me.txtDs})
        Me.Detail.Height = 1.666667!
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox1.Text = "単位断面積長さ当り重量(δ)"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 2.1875!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Height = 0.1979167!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox2.Text = "単位断面積当り張力    (f1)"
        Me.TextBox2.Top = 0.1979167!
        Me.TextBox2.Width = 2.1875!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Height = 0.1979167!
        Me.TextBox3.Left = 0.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox3.Text = "最大荷重時負荷係数    (qs)"
        Me.TextBox3.Top = 0.3958333!
        Me.TextBox3.Width = 2.1875!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.1979167!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox4.Text = "作業状態負荷係数      (qk)"
        Me.TextBox4.Top = 0.59375!
        Me.TextBox4.Width = 2.1875!
        '
        'txtSfColumn
        '
        Me.txtSfColumn.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfColumn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfColumn.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfColumn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfColumn.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfColumn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfColumn.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfColumn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfColumn.Height = 0.5905512!
        Me.txtSfColumn.Left = 0.0!
        Me.txtSfColumn.Name = "txtSfColumn"
        Me.txtSfColumn.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtSfColumn.Text = "支持線@@@安全率"
        Me.txtSfColumn.Top = 0.7916667!
        Me.txtSfColumn.Width = 1.281824!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Height = 0.1979167!
        Me.TextBox6.Left = 0.0!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox6.Text = "載荷電力線(ロープ)サブディップ(ds)"
        Me.TextBox6.Top = 1.382218!
        Me.TextBox6.Width = 2.1875!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Height = 0.1968504!
        Me.TextBox7.Left = 1.281988!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox7.Text = "許 容 値(sf )"
        Me.TextBox7.Top = 0.7916667!
        Me.TextBox7.Width = 0.9055118!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Height = 0.1968504!
        Me.TextBox8.Left = 1.281988!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox8.Text = "発 生 値(sf')"
        Me.TextBox8.Top = 0.9885171!
        Me.TextBox8.Width = 0.9055118!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Height = 0.1968504!
        Me.TextBox9.Left = 1.281988!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox9.Text = "結　　　　 果"
        Me.TextBox9.Top = 1.185367!
        Me.TextBox9.Width = 0.9055118!
        '
        'txtDel1
        '
        Me.txtDel1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDel1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDel1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDel1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDel1.Border.RightColor = System.Drawing.Color.Black
        Me.txtDel1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDel1.Border.TopColor = System.Drawing.Color.Black
        Me.txtDel1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDel1.Height = 0.1979167!
        Me.txtDel1.Left = 2.1875!
        Me.txtDel1.Name = "txtDel1"
        Me.txtDel1.Style = "text-align: right; "
        Me.txtDel1.Text = "@ [kg/m /mm²]"
        Me.txtDel1.Top = 0.0!
        Me.txtDel1.Width = 2.270833!
        '
        'txtF1
        '
        Me.txtF1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtF1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtF1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtF1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtF1.Border.RightColor = System.Drawing.Color.Black
        Me.txtF1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtF1.Border.TopColor = System.Drawing.Color.Black
        Me.txtF1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtF1.Height = 0.1979167!
        Me.txtF1.Left = 2.1875!
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Style = "text-align: right; "
        Me.txtF1.Text = "@1 [ @@@/mm² ]"
        Me.txtF1.Top = 0.1979167!
        Me.txtF1.Width = 2.270833!
        '
        'txtQs
        '
        Me.txtQs.Border.BottomColor = System.Drawing.Color.Black
        Me.txtQs.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtQs.Border.LeftColor = System.Drawing.Color.Black
        Me.txtQs.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtQs.Border.RightColor = System.Drawing.Color.Black
        Me.txtQs.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtQs.Border.TopColor = System.Drawing.Color.Black
        Me.txtQs.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtQs.Height = 0.1979167!
        Me.txtQs.Left = 2.1875!
        Me.txtQs.Name = "txtQs"
        Me.txtQs.Style = "text-align: center; "
        Me.txtQs.Text = "@"
        Me.txtQs.Top = 0.3958333!
        Me.txtQs.Width = 2.270833!
        '
        'txtQk
        '
        Me.txtQk.Border.BottomColor = System.Drawing.Color.Black
        Me.txtQk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtQk.Border.LeftColor = System.Drawing.Color.Black
        Me.txtQk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtQk.Border.RightColor = System.Drawing.Color.Black
        Me.txtQk.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtQk.Border.TopColor = System.Drawing.Color.Black
        Me.txtQk.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtQk.Height = 0.1979167!
        Me.txtQk.Left = 2.1875!
        Me.txtQk.Name = "txtQk"
        Me.txtQk.Style = "text-align: center; "
        Me.txtQk.Text = "@"
        Me.txtQk.Top = 0.59375!
        Me.txtQk.Width = 2.270833!
        '
        'txtSf
        '
        Me.txtSf.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSf.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSf.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSf.Border.RightColor = System.Drawing.Color.Black
        Me.txtSf.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSf.Border.TopColor = System.Drawing.Color.Black
        Me.txtSf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSf.Height = 0.1979167!
        Me.txtSf.Left = 2.1875!
        Me.txtSf.Name = "txtSf"
        Me.txtSf.Style = "text-align: center; "
        Me.txtSf.Text = "@"
        Me.txtSf.Top = 0.7916667!
        Me.txtSf.Width = 2.270833!
        '
        'txtSfDash
        '
        Me.txtSfDash.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfDash.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfDash.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfDash.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfDash.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfDash.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfDash.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfDash.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfDash.Height = 0.1979167!
        Me.txtSfDash.Left = 2.1875!
        Me.txtSfDash.Name = "txtSfDash"
        Me.txtSfDash.Style = "text-align: center; "
        Me.txtSfDash.Text = "@"
        Me.txtSfDash.Top = 0.9895834!
        Me.txtSfDash.Width = 2.270833!
        '
        'txtSfResult
        '
        Me.txtSfResult.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSfResult.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfResult.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSfResult.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfResult.Border.RightColor = System.Drawing.Color.Black
        Me.txtSfResult.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfResult.Border.TopColor = System.Drawing.Color.Black
        Me.txtSfResult.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSfResult.Height = 0.1979167!
        Me.txtSfResult.Left = 2.1875!
        Me.txtSfResult.Name = "txtSfResult"
        Me.txtSfResult.Style = "text-align: center; "
        Me.txtSfResult.Text = "sf'(=@1) > sf(=@2)  ～ OK"
        Me.txtSfResult.Top = 1.1875!
        Me.txtSfResult.Width = 2.270833!
        '
        'txtDs
        '
        Me.txtDs.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDs.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDs.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDs.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDs.Border.RightColor = System.Drawing.Color.Black
        Me.txtDs.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDs.Border.TopColor = System.Drawing.Color.Black
        Me.txtDs.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDs.Height = 0.1979167!
        Me.txtDs.Left = 2.1875!
        Me.txtDs.Name = "txtDs"
        Me.txtDs.Style = "text-align: right; "
        Me.txtDs.Text = "@ [    m    ]"
        Me.txtDs.Top = 1.385417!
        Me.txtDs.Width = 2.270833!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtShiyouJyoukenTitle})
        Me.GroupHeader1.Height = 0.25!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtShiyouJyoukenTitle
        '
        Me.txtShiyouJyoukenTitle.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShiyouJyoukenTitle.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShiyouJyoukenTitle.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShiyouJyoukenTitle.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShiyouJyoukenTitle.Border.RightColor = System.Drawing.Color.Black
        Me.txtShiyouJyoukenTitle.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShiyouJyoukenTitle.Border.TopColor = System.Drawing.Color.Black
        Me.txtShiyouJyoukenTitle.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtShiyouJyoukenTitle.Height = 0.1979167!
        Me.txtShiyouJyoukenTitle.Left = 0.0!
        Me.txtShiyouJyoukenTitle.Name = "txtShiyouJyoukenTitle"
        Me.txtShiyouJyoukenTitle.Style = ""
        Me.txtShiyouJyoukenTitle.Text = "** 初 期 計 算 結 果 **"
        Me.txtShiyouJyoukenTitle.Top = 0.0!
        Me.txtShiyouJyoukenTitle.Width = 2.5625!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'ARptTSubSyokiKeisan
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 4.677083!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; f" & _
                    "ont-family: ""ＭＳ 明朝""; font-size: 9pt; vertical-align: middle; ddo-char-set: 204; text" & _
                    "-align: left; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfColumn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfDash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSfResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiyouJyoukenTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtShiyouJyoukenTitle As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox1 to TextBox9 and txtSfColumn are grey heading cells with fixed text; of these, only
    ''' txtSfColumn is rewritten at run time.
    ''' </summary>
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfColumn As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDel1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtQs As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtQk As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSf As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfDash As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSfResult As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDs As DataDynamics.ActiveReports.TextBox

#End Region

#Region " 変数(Private) "
    Private _IstFrmTMain As FrmTMain
    Private _IstCalcT As ClsCalcT
    Private _dtInitialResult As DataTable

#End Region

#Region " 変数(Public) "
    ''' <summary>
    ''' True makes InitialCalcView use row 0 with the kN label; False makes it use row 1 with the
    ''' kgf label.
    ''' </summary>
    Private _PrintTani As Boolean

#End Region

#Region " イベントプロシージャ "
    ''' <summary>
    ''' ReportStart fires before any section is formatted, so the filled texts are in place before
    ''' the Detail section renders.
    ''' </summary>
    Private Sub ARptTSubSyokiKeisan_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.ReportStart

        '初期計算結果の設定
        InitialCalcView()
    End Sub
#End Region

#Region " プロシージャ "
    ''' <summary>
    '''   初期計算結果を設定する
    ''' </summary>
    Private Sub InitialCalcView()
        ' Row 0 supplies the kN values and row 1 the kgf values.
        If _PrintTani Then
            Dim drTani_ As DataRow
            drTani_ = _dtInitialResult.Rows(0)

            ' δ is read from row 1 in both branches, so the same value prints whichever unit is
            ' chosen, under the fixed [kg/m /mm²] label.
            txtDel1.Text = txtDel1.Text. _
                Replace("@", _dtInitialResult.Rows(1).Item("単位断面積当たり重量(δ)").ToString())
            ' "[ kN/mm²  ]" has an extra space so it is as long as "[ kgf/mm² ]" (11 characters
            ' each), keeping the right-aligned column steady; for example, f1 of 12.5 prints "12.5
            ' [ kN/mm²  ]".
            txtF1.Text = txtF1.Text. _
                Replace("@1", drTani_.Item("単位断面積当たり張力 (f1)").ToString()). _
                Replace("[ @@@/mm² ]", "[ kN/mm²  ]")
            txtQs.Text = drTani_.Item("最大荷重時負荷係数(qs)").ToString()
            txtQk.Text = drTani_.Item("作業状態負荷係数(qk)").ToString()
            ' Shijisen 0 prints rope and 1 prints power line; any other value leaves "@@@" in the
            ' heading.
            Select Case _IstFrmTMain.InputValueData.Shijisen
                Case 0
                    txtSfColumn.Text = txtSfColumn.Text.Replace("@@@", "ロープ")
                Case 1
                    txtSfColumn.Text = txtSfColumn.Text.Replace("@@@", "電力線")
            End Select
            ' The allowed factor comes from the input data rather than the result table, so both
            ' unit branches show the same sf.
            txtSf.Text = _IstFrmTMain.InputValueData.Shijisen_Anzenritsu
            txtSfDash.Text = drTani_.Item("支持線発生安全率(sf')").ToString()
            ' The designer texts are templates filled in place, so a second call on the same
            ' instance finds no placeholders left.
            txtSfResult.Text = txtSfResult.Text.Replace("@1", txtSfDash.Text).Replace("@2", txtSf.Text)
            ' Passing needs sf' strictly greater than sf, so equal values fail. For example,
            ' sf'=3.2 and sf=3.0 give "sf'(=3.2) > sf(=3.0) ～ OK", while 3.0 and 3.0 give
            ' "sf'(=3.0) ≦ sf(=3.0) ～ NotOK". Text that is not numeric makes Convert.ToDecimal
            ' throw.
            If Convert.ToDecimal(txtSfDash.Text) <= Convert.ToDecimal(txtSf.Text) Then
                txtSfResult.Text = txtSfResult.Text.Replace(">", "≦").Replace("OK", "NotOK")
            End If

            ' ds is shown in metres in both branches, so only the number changes with the unit
            ' flag.
            txtDs.Text = txtDs.Text. _
                Replace("@", drTani_.Item("載荷電力線(ロープ)サブディップ(ds)").ToString())
        Else
            ' This branch mirrors the kN branch field for field, so a change to one must be copied
            ' to the other.
            Dim drKgf_ As DataRow
            drKgf_ = _dtInitialResult.Rows(1)

            txtDel1.Text = txtDel1.Text. _
                Replace("@", drKgf_.Item("単位断面積当たり重量(δ)").ToString())
            ' For example, f1 of 1.27 prints "1.27 [ kgf/mm² ]".
            txtF1.Text = txtF1.Text. _
                Replace("@1", drKgf_.Item("単位断面積当たり張力 (f1)").ToString()). _
                Replace("[ @@@/mm² ]", "[ kgf/mm² ]")
            txtQs.Text = drKgf_.Item("最大荷重時負荷係数(qs)").ToString()
            txtQk.Text = drKgf_.Item("作業状態負荷係数(qk)").ToString()
            Select Case _IstFrmTMain.InputValueData.Shijisen
                Case 0
                    txtSfColumn.Text = txtSfColumn.Text.Replace("@@@", "ロープ")
                Case 1
                    txtSfColumn.Text = txtSfColumn.Text.Replace("@@@", "電力線")
            End Select

            txtSf.Text = _IstFrmTMain.InputValueData.Shijisen_Anzenritsu
            txtSfDash.Text = drKgf_.Item("支持線発生安全率(sf')").ToString()
            txtSfResult.Text = txtSfResult.Text.Replace("@1", txtSfDash.Text).Replace("@2", txtSf.Text)
            ' Both sides are parsed from the displayed text using the current culture, so the
            ' comparison works on the same figures the report prints, rounding included.
            If Convert.ToDecimal(txtSfDash.Text) <= Convert.ToDecimal(txtSf.Text) Then
                txtSfResult.Text = txtSfResult.Text.Replace(">", "≦").Replace("OK", "NotOK")
            End If
            txtDs.Text = txtDs.Text. _
                Replace("@", drKgf_.Item("載荷電力線(ロープ)サブディップ(ds)").ToString())
        End If
    End Sub

#End Region

End Class
