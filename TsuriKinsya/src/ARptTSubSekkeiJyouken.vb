' Fills the design-conditions subreport by turning each value cell's designer text into its
' printed text. The constructor captures the main form's input data and the input and print
' tension-unit flags from the two forms. ReportStart then calls the maximum-load fill and the
' working fill, and each of these rewrites only its own column's cells with String.Replace. Rope
' and powerline cells whose value converts to decimal zero get a dash instead of the number. The
' one filled tension cell in each column is either printed as entered or converted through
' Gslsn08.Sys.ConvertSn.TaniTrans, depending on how the two flags combine.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' Subreport holding the design-conditions table. The left column is the maximum assumed load case
''' and the right column is the working case. At report start each value cell's designer text is
''' used as a template, and its placeholders are replaced with values from the main form's input
''' data.
''' </summary>
Public Class ARptTSubSekkeiJyouken
    Inherits DataDynamics.ActiveReports.ActiveReport3
    ''' <summary>
    ''' Read only in the constructor, to fetch the input-unit flag and the input data; no other
    ''' member uses it.
    ''' </summary>
    Private _IstFrmTMain As FrmTMain
    ''' <summary>
    ''' True means tension values in the input data are in kN, and False means kgf. Both values with
    ''' this flag print unconverted with the "kN " label.
    ''' </summary>
    Private _InputTani As Boolean      '入力単位フラグ
    ''' <summary>
    ''' True prints tension in kN and False prints it in kgf. When this flag differs from the input
    ''' flag, the value is converted.
    ''' </summary>
    Private _PrintTani As Boolean      '印刷時単位フラグ
    ''' <summary>
    ''' Source of every value cell: properties prefixed MSK_ fill the left column and SG_ the right.
    ''' Values other than converted tensions go into the text as the properties give them, with no
    ''' rounding or formatting here.
    ''' </summary>
    Private _InputData As Cls.ClsDataTandoku

#Region " ActiveReports デザイナで生成されたコード "

    ''' <summary>
    ''' FrmTMain.IstFrmTMain and FrmTSub.IstFrmTSub are dereferenced directly below, so constructing
    ''' the report while either is Nothing throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、ActiveReport デザイナで必要です。
        InitializeComponent()
        ' The flags and the data reference are read once, when the report is constructed. Changing
        ' the forms' unit settings afterwards does not affect an instance that already exists.
        _IstFrmTMain = FrmTMain.IstFrmTMain
        _InputTani = _IstFrmTMain.IsInputTani
        ' The print unit comes from the sub form and the input unit from the main form, so the two
        ' flags can disagree; that disagreement is what selects the conversion branches in the
        ' fill routines.
        _PrintTani = FrmTSub.IstFrmTSub.IsPrintTani

        ' The fill routines read this field at report start, not here.
        _InputData = _IstFrmTMain.InputValueData
    End Sub

    'ActiveReport はコンポーネント一覧をオーバーライドし、後に残されているクリーンアップを実行します。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' No resources of its own are released; disposal is left wholly to the base report.
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptTSubSekkeiJyouken))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.txtSaikaPlWrColumnName = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.txtMskWind = New DataDynamics.ActiveReports.TextBox
        Me.txtSgWind = New DataDynamics.ActiveReports.TextBox
        Me.txtMskTsurikinWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtSgTsurikinWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtMskTsurikinDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtSgTsurikinDanmenseki = New DataDynamics.ActiveReports.TextBox
        Me.txtMskAvrTsurikinSpace = New DataDynamics.ActiveReports.TextBox
        Me.txtSgAvrTsurikinSpace = New DataDynamics.ActiveReports.TextBox
        Me.txtMskWidthRenketsuRopeTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtSgWidthRenketsuRopeTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtMskWidthRenketsuRopeChokkei = New DataDynamics.ActiveReports.TextBox
        Me.txtSgWidthRenketsuRopeChokkei = New DataDynamics.ActiveReports.TextBox
        Me.txtMskHeightRenketsuRopeTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtSgHeightRenketsuRopeTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtMskHeightRenketsuRopeRealLength = New DataDynamics.ActiveReports.TextBox
        Me.txtSgHeightRenketsuRopeRealLength = New DataDynamics.ActiveReports.TextBox
        Me.txtMskSaikaPlWrTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtSgSaikaPlWrTaniWeight = New DataDynamics.ActiveReports.TextBox
        Me.txtMskSaikaPlWrChokkei = New DataDynamics.ActiveReports.TextBox
        Me.txtSgSaikaPlWrChokkei = New DataDynamics.ActiveReports.TextBox
        Me.txtMskMaxSouteiTension = New DataDynamics.ActiveReports.TextBox
        Me.TextBox40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.txtSgMinEnsenTension = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.txtShiyouJyoukenTitle = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaikaPlWrColumnName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskWind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgWind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskTsurikinWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgTsurikinWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskTsurikinDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgTsurikinDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskAvrTsurikinSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgAvrTsurikinSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskWidthRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgWidthRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskWidthRenketsuRopeChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgWidthRenketsuRopeChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskHeightRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgHeightRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskHeightRenketsuRopeRealLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgHeightRenketsuRopeRealLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskSaikaPlWrTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgSaikaPlWrTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskSaikaPlWrChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgSaikaPlWrChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMskMaxSouteiTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSgMinEnsenTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiyouJyoukenTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, Me.txtSaikaPlWrColumnName, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.txtMskWind, Me.txtSgWind, Me.txtMskTsurikinWeight, Me.txtSgTsurikinWeight, Me.txtMskTsurikinDanmenseki, Me.txtSgTsurikinDanmenseki, Me.txtMskAvrTsurikinSpace, Me.txtSgAvrTsurikinSpace, Me.txtMskWidthRenketsuRopeTaniWeight, Me.txtSgWidthRenketsuRopeTaniWeight, Me.txtMskWidthRenketsuRopeChokkei, Me.txtSgWidthRenketsuRopeChokkei, Me.txtMskHeightRenketsuRopeTaniWeight, Me.txtSgHeightRenketsuRopeTaniWeight, Me.txtMskHeightRenketsuRopeRealLength, Me.txtSgHeightRenketsuRopeRealLength, Me.txtMskSaikaPlWrTaniWeight, Me.txtSgSaikaPlWrTaniWeight, Me.txtMskSaikaPlWrChokkei, Me.txtSgSaikaPlWrChokkei, Me.txtMskMaxSouteiTension, Me.TextBox40, Me.TextBox41, Me.txtSgMinEnsenTension})
        Me.Detail.Height = 2.585784!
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
        Me.TextBox1.Height = 0.1968504!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox1.Text = "風　　速(Vmax,V)"
        Me.TextBox1.Top = 0.1968504!
        Me.TextBox1.Width = 1.366142!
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
        Me.TextBox2.Height = 0.3937007!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox2.Text = "吊　金　車"
        Me.TextBox2.Top = 0.3937008!
        Me.TextBox2.Width = 0.8140584!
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
        Me.TextBox3.Left = 0.8140584!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox3.Text = "重　　量"
        Me.TextBox3.Top = 0.3937008!
        Me.TextBox3.Width = 0.5520833!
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
        Me.TextBox4.Left = 0.8140584!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox4.Text = "断 面 積"
        Me.TextBox4.Top = 0.5916175!
        Me.TextBox4.Width = 0.5520833!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.1968504!
        Me.TextBox5.Left = 0.0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox5.Text = "平 均 吊 金 車 間 隔"
        Me.TextBox5.Top = 0.7874016!
        Me.TextBox5.Width = 1.366142!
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
        Me.TextBox6.Height = 0.3937007!
        Me.TextBox6.Left = 0.0!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox6.Text = "横連結ロープ"
        Me.TextBox6.Top = 0.984252!
        Me.TextBox6.Width = 0.8140584!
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
        Me.TextBox7.Height = 0.3937007!
        Me.TextBox7.Left = 0.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox7.Text = "縦連結ロープ"
        Me.TextBox7.Top = 1.377953!
        Me.TextBox7.Width = 0.8140584!
        '
        'txtSaikaPlWrColumnName
        '
        Me.txtSaikaPlWrColumnName.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSaikaPlWrColumnName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSaikaPlWrColumnName.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSaikaPlWrColumnName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSaikaPlWrColumnName.Border.RightColor = System.Drawing.Color.Black
        Me.txtSaikaPlWrColumnName.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSaikaPlWrColumnName.Border.TopColor = System.Drawing.Color.Black
        Me.txtSaikaPlWrColumnName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSaikaPlWrColumnName.Height = 0.3937007!
        Me.txtSaikaPlWrColumnName.Left = 0.0!
        Me.txtSaikaPlWrColumnName.Name = "txtSaikaPlWrColumnName"
        Me.txtSaikaPlWrColumnName.Style = "text-align: center; background-color: #E0E0E0; "
        Me.txtSaikaPlWrColumnName.Text = "載荷電力線(ロープ)"
        Me.txtSaikaPlWrColumnName.Top = 1.771653!
        Me.txtSaikaPlWrColumnName.Width = 0.8140584!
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
        Me.TextBox8.Height = 0.1979167!
        Me.TextBox8.Left = 0.8140584!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox8.Text = "単位重量"
        Me.TextBox8.Top = 0.984252!
        Me.TextBox8.Width = 0.5520833!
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
        Me.TextBox9.Height = 0.1979167!
        Me.TextBox9.Left = 0.8140584!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox9.Text = "直　　径"
        Me.TextBox9.Top = 1.180036!
        Me.TextBox9.Width = 0.5520833!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Height = 0.1979167!
        Me.TextBox10.Left = 0.8140584!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox10.Text = "単位重量"
        Me.TextBox10.Top = 1.771653!
        Me.TextBox10.Width = 0.5520833!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Height = 0.1979167!
        Me.TextBox11.Left = 0.8140584!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox11.Text = "直　　径"
        Me.TextBox11.Top = 1.967438!
        Me.TextBox11.Width = 0.5520833!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Height = 0.1979167!
        Me.TextBox12.Left = 0.8140584!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox12.Text = "単位重量"
        Me.TextBox12.Top = 1.377953!
        Me.TextBox12.Width = 0.5520833!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Height = 0.1979167!
        Me.TextBox13.Left = 0.8140584!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox13.Text = "実　　長"
        Me.TextBox13.Top = 1.573737!
        Me.TextBox13.Width = 0.5520833!
        '
        'TextBox14
        '
        Me.TextBox14.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox14.Height = 0.1968504!
        Me.TextBox14.Left = 0.0!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox14.Text = "最大想定張力(Tmax)"
        Me.TextBox14.Top = 2.165354!
        Me.TextBox14.Width = 1.366142!
        '
        'TextBox15
        '
        Me.TextBox15.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox15.Height = 0.1968504!
        Me.TextBox15.Left = 0.0!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox15.Text = "最 小 延 線 張 力"
        Me.TextBox15.Top = 2.362205!
        Me.TextBox15.Width = 1.366142!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Height = 0.1968504!
        Me.TextBox16.Left = 0.0!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox16.Text = Nothing
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 1.366142!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Height = 0.1968504!
        Me.TextBox17.Left = 1.366142!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox17.Text = "最大想定荷重時"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 1.283465!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Height = 0.1968504!
        Me.TextBox18.Left = 2.649606!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox18.Text = "作　業　時"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 1.283465!
        '
        'txtMskWind
        '
        Me.txtMskWind.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskWind.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWind.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskWind.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWind.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskWind.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWind.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskWind.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWind.Height = 0.1968504!
        Me.txtMskWind.Left = 1.366142!
        Me.txtMskWind.Name = "txtMskWind"
        Me.txtMskWind.Style = "text-align: right; "
        Me.txtMskWind.Text = "@ [m/sec]"
        Me.txtMskWind.Top = 0.1968504!
        Me.txtMskWind.Width = 1.283465!
        '
        'txtSgWind
        '
        Me.txtSgWind.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgWind.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWind.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgWind.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWind.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgWind.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWind.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgWind.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWind.Height = 0.1968504!
        Me.txtSgWind.Left = 2.649606!
        Me.txtSgWind.Name = "txtSgWind"
        Me.txtSgWind.Style = "text-align: right; "
        Me.txtSgWind.Text = "@ [m/sec]"
        Me.txtSgWind.Top = 0.1968504!
        Me.txtSgWind.Width = 1.283465!
        '
        'txtMskTsurikinWeight
        '
        Me.txtMskTsurikinWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskTsurikinWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskTsurikinWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskTsurikinWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskTsurikinWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskTsurikinWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskTsurikinWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskTsurikinWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskTsurikinWeight.Height = 0.1968504!
        Me.txtMskTsurikinWeight.Left = 1.366142!
        Me.txtMskTsurikinWeight.Name = "txtMskTsurikinWeight"
        Me.txtMskTsurikinWeight.Style = "text-align: right; "
        Me.txtMskTsurikinWeight.Text = "@ [ kg  ]"
        Me.txtMskTsurikinWeight.Top = 0.3937008!
        Me.txtMskTsurikinWeight.Width = 1.283465!
        '
        'txtSgTsurikinWeight
        '
        Me.txtSgTsurikinWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgTsurikinWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgTsurikinWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgTsurikinWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgTsurikinWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgTsurikinWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgTsurikinWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgTsurikinWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgTsurikinWeight.Height = 0.1968504!
        Me.txtSgTsurikinWeight.Left = 2.649606!
        Me.txtSgTsurikinWeight.Name = "txtSgTsurikinWeight"
        Me.txtSgTsurikinWeight.Style = "text-align: right; "
        Me.txtSgTsurikinWeight.Text = "@ [ kg  ]"
        Me.txtSgTsurikinWeight.Top = 0.3937008!
        Me.txtSgTsurikinWeight.Width = 1.283465!
        '
        'txtMskTsurikinDanmenseki
        '
        Me.txtMskTsurikinDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskTsurikinDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskTsurikinDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskTsurikinDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskTsurikinDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskTsurikinDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskTsurikinDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskTsurikinDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskTsurikinDanmenseki.Height = 0.1968504!
        Me.txtMskTsurikinDanmenseki.Left = 1.366142!
        Me.txtMskTsurikinDanmenseki.Name = "txtMskTsurikinDanmenseki"
        Me.txtMskTsurikinDanmenseki.Style = "text-align: right; "
        Me.txtMskTsurikinDanmenseki.Text = "@ [  m² ]"
        Me.txtMskTsurikinDanmenseki.Top = 0.5905511!
        Me.txtMskTsurikinDanmenseki.Width = 1.283465!
        '
        'txtSgTsurikinDanmenseki
        '
        Me.txtSgTsurikinDanmenseki.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgTsurikinDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgTsurikinDanmenseki.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgTsurikinDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgTsurikinDanmenseki.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgTsurikinDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgTsurikinDanmenseki.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgTsurikinDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgTsurikinDanmenseki.Height = 0.1968504!
        Me.txtSgTsurikinDanmenseki.Left = 2.649606!
        Me.txtSgTsurikinDanmenseki.Name = "txtSgTsurikinDanmenseki"
        Me.txtSgTsurikinDanmenseki.Style = "text-align: right; "
        Me.txtSgTsurikinDanmenseki.Text = "@ [  m² ]"
        Me.txtSgTsurikinDanmenseki.Top = 0.5905511!
        Me.txtSgTsurikinDanmenseki.Width = 1.283465!
        '
        'txtMskAvrTsurikinSpace
        '
        Me.txtMskAvrTsurikinSpace.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskAvrTsurikinSpace.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskAvrTsurikinSpace.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskAvrTsurikinSpace.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskAvrTsurikinSpace.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskAvrTsurikinSpace.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskAvrTsurikinSpace.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskAvrTsurikinSpace.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskAvrTsurikinSpace.Height = 0.1968504!
        Me.txtMskAvrTsurikinSpace.Left = 1.366142!
        Me.txtMskAvrTsurikinSpace.Name = "txtMskAvrTsurikinSpace"
        Me.txtMskAvrTsurikinSpace.Style = "text-align: right; "
        Me.txtMskAvrTsurikinSpace.Text = "@ [  m  ]"
        Me.txtMskAvrTsurikinSpace.Top = 0.7874016!
        Me.txtMskAvrTsurikinSpace.Width = 1.283465!
        '
        'txtSgAvrTsurikinSpace
        '
        Me.txtSgAvrTsurikinSpace.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgAvrTsurikinSpace.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgAvrTsurikinSpace.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgAvrTsurikinSpace.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgAvrTsurikinSpace.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgAvrTsurikinSpace.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgAvrTsurikinSpace.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgAvrTsurikinSpace.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgAvrTsurikinSpace.Height = 0.1968504!
        Me.txtSgAvrTsurikinSpace.Left = 2.649606!
        Me.txtSgAvrTsurikinSpace.Name = "txtSgAvrTsurikinSpace"
        Me.txtSgAvrTsurikinSpace.Style = "text-align: right; "
        Me.txtSgAvrTsurikinSpace.Text = "@ [  m  ]"
        Me.txtSgAvrTsurikinSpace.Top = 0.7874016!
        Me.txtSgAvrTsurikinSpace.Width = 1.283465!
        '
        'txtMskWidthRenketsuRopeTaniWeight
        '
        Me.txtMskWidthRenketsuRopeTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskWidthRenketsuRopeTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWidthRenketsuRopeTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskWidthRenketsuRopeTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWidthRenketsuRopeTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskWidthRenketsuRopeTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWidthRenketsuRopeTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskWidthRenketsuRopeTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWidthRenketsuRopeTaniWeight.Height = 0.1968504!
        Me.txtMskWidthRenketsuRopeTaniWeight.Left = 1.366142!
        Me.txtMskWidthRenketsuRopeTaniWeight.Name = "txtMskWidthRenketsuRopeTaniWeight"
        Me.txtMskWidthRenketsuRopeTaniWeight.Style = "text-align: right; "
        Me.txtMskWidthRenketsuRopeTaniWeight.Text = "@ [kg/m ]"
        Me.txtMskWidthRenketsuRopeTaniWeight.Top = 0.984252!
        Me.txtMskWidthRenketsuRopeTaniWeight.Width = 1.283465!
        '
        'txtSgWidthRenketsuRopeTaniWeight
        '
        Me.txtSgWidthRenketsuRopeTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgWidthRenketsuRopeTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWidthRenketsuRopeTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgWidthRenketsuRopeTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWidthRenketsuRopeTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgWidthRenketsuRopeTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWidthRenketsuRopeTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgWidthRenketsuRopeTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWidthRenketsuRopeTaniWeight.Height = 0.1968504!
        Me.txtSgWidthRenketsuRopeTaniWeight.Left = 2.649606!
        Me.txtSgWidthRenketsuRopeTaniWeight.Name = "txtSgWidthRenketsuRopeTaniWeight"
        Me.txtSgWidthRenketsuRopeTaniWeight.Style = "text-align: right; "
        Me.txtSgWidthRenketsuRopeTaniWeight.Text = "@ [kg/m ]"
        Me.txtSgWidthRenketsuRopeTaniWeight.Top = 0.984252!
        Me.txtSgWidthRenketsuRopeTaniWeight.Width = 1.283465!
        '
        'txtMskWidthRenketsuRopeChokkei
        '
        Me.txtMskWidthRenketsuRopeChokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskWidthRenketsuRopeChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWidthRenketsuRopeChokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskWidthRenketsuRopeChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWidthRenketsuRopeChokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskWidthRenketsuRopeChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWidthRenketsuRopeChokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskWidthRenketsuRopeChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskWidthRenketsuRopeChokkei.Height = 0.1968504!
        Me.txtMskWidthRenketsuRopeChokkei.Left = 1.366142!
        Me.txtMskWidthRenketsuRopeChokkei.Name = "txtMskWidthRenketsuRopeChokkei"
        Me.txtMskWidthRenketsuRopeChokkei.Style = "text-align: right; "
        Me.txtMskWidthRenketsuRopeChokkei.Text = "@ [ mm  ]"
        Me.txtMskWidthRenketsuRopeChokkei.Top = 1.181102!
        Me.txtMskWidthRenketsuRopeChokkei.Width = 1.283465!
        '
        'txtSgWidthRenketsuRopeChokkei
        '
        Me.txtSgWidthRenketsuRopeChokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgWidthRenketsuRopeChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWidthRenketsuRopeChokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgWidthRenketsuRopeChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWidthRenketsuRopeChokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgWidthRenketsuRopeChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWidthRenketsuRopeChokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgWidthRenketsuRopeChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgWidthRenketsuRopeChokkei.Height = 0.1968504!
        Me.txtSgWidthRenketsuRopeChokkei.Left = 2.649606!
        Me.txtSgWidthRenketsuRopeChokkei.Name = "txtSgWidthRenketsuRopeChokkei"
        Me.txtSgWidthRenketsuRopeChokkei.Style = "text-align: right; "
        Me.txtSgWidthRenketsuRopeChokkei.Text = "@ [ mm  ]"
        Me.txtSgWidthRenketsuRopeChokkei.Top = 1.181102!
        Me.txtSgWidthRenketsuRopeChokkei.Width = 1.283465!
        '
        'txtMskHeightRenketsuRopeTaniWeight
        '
        Me.txtMskHeightRenketsuRopeTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskHeightRenketsuRopeTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskHeightRenketsuRopeTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskHeightRenketsuRopeTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskHeightRenketsuRopeTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskHeightRenketsuRopeTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskHeightRenketsuRopeTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskHeightRenketsuRopeTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskHeightRenketsuRopeTaniWeight.Height = 0.1968504!
        Me.txtMskHeightRenketsuRopeTaniWeight.Left = 1.366142!
        Me.txtMskHeightRenketsuRopeTaniWeight.Name = "txtMskHeightRenketsuRopeTaniWeight"
        Me.txtMskHeightRenketsuRopeTaniWeight.Style = "text-align: right; "
        Me.txtMskHeightRenketsuRopeTaniWeight.Text = "@ [kg/m ]"
        Me.txtMskHeightRenketsuRopeTaniWeight.Top = 1.377953!
        Me.txtMskHeightRenketsuRopeTaniWeight.Width = 1.283465!
        '
        'txtSgHeightRenketsuRopeTaniWeight
        '
        Me.txtSgHeightRenketsuRopeTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgHeightRenketsuRopeTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgHeightRenketsuRopeTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgHeightRenketsuRopeTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgHeightRenketsuRopeTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgHeightRenketsuRopeTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgHeightRenketsuRopeTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgHeightRenketsuRopeTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgHeightRenketsuRopeTaniWeight.Height = 0.1968504!
        Me.txtSgHeightRenketsuRopeTaniWeight.Left = 2.649606!
        Me.txtSgHeightRenketsuRopeTaniWeight.Name = "txtSgHeightRenketsuRopeTaniWeight"
        Me.txtSgHeightRenketsuRopeTaniWeight.Style = "text-align: right; "
        Me.txtSgHeightRenketsuRopeTaniWeight.Text = "@ [kg/m ]"
        Me.txtSgHeightRenketsuRopeTaniWeight.Top = 1.377953!
        Me.txtSgHeightRenketsuRopeTaniWeight.Width = 1.283465!
        '
        'txtMskHeightRenketsuRopeRealLength
        '
        Me.txtMskHeightRenketsuRopeRealLength.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskHeightRenketsuRopeRealLength.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskHeightRenketsuRopeRealLength.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskHeightRenketsuRopeRealLength.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskHeightRenketsuRopeRealLength.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskHeightRenketsuRopeRealLength.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskHeightRenketsuRopeRealLength.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskHeightRenketsuRopeRealLength.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskHeightRenketsuRopeRealLength.Height = 0.1968504!
        Me.txtMskHeightRenketsuRopeRealLength.Left = 1.366142!
        Me.txtMskHeightRenketsuRopeRealLength.Name = "txtMskHeightRenketsuRopeRealLength"
        Me.txtMskHeightRenketsuRopeRealLength.Style = "text-align: right; "
        Me.txtMskHeightRenketsuRopeRealLength.Text = "@ [  m  ]"
        Me.txtMskHeightRenketsuRopeRealLength.Top = 1.574803!
        Me.txtMskHeightRenketsuRopeRealLength.Width = 1.283465!
        '
        'txtSgHeightRenketsuRopeRealLength
        '
        Me.txtSgHeightRenketsuRopeRealLength.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgHeightRenketsuRopeRealLength.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgHeightRenketsuRopeRealLength.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgHeightRenketsuRopeRealLength.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgHeightRenketsuRopeRealLength.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgHeightRenketsuRopeRealLength.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgHeightRenketsuRopeRealLength.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgHeightRenketsuRopeRealLength.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgHeightRenketsuRopeRealLength.Height = 0.1968504!
        Me.txtSgHeightRenketsuRopeRealLength.Left = 2.649606!
        Me.txtSgHeightRenketsuRopeRealLength.Name = "txtSgHeightRenketsuRopeRealLength"
        Me.txtSgHeightRenketsuRopeRealLength.Style = "text-align: right; "
        Me.txtSgHeightRenketsuRopeRealLength.Text = "@ [  m  ]"
        Me.txtSgHeightRenketsuRopeRealLength.Top = 1.574803!
        Me.txtSgHeightRenketsuRopeRealLength.Width = 1.283465!
        '
        'txtMskSaikaPlWrTaniWeight
        '
        Me.txtMskSaikaPlWrTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskSaikaPlWrTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskSaikaPlWrTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskSaikaPlWrTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskSaikaPlWrTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskSaikaPlWrTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskSaikaPlWrTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskSaikaPlWrTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskSaikaPlWrTaniWeight.Height = 0.1968504!
        Me.txtMskSaikaPlWrTaniWeight.Left = 1.366142!
        Me.txtMskSaikaPlWrTaniWeight.Name = "txtMskSaikaPlWrTaniWeight"
        Me.txtMskSaikaPlWrTaniWeight.Style = "text-align: right; "
        Me.txtMskSaikaPlWrTaniWeight.Text = "@ [kg/m ]"
        Me.txtMskSaikaPlWrTaniWeight.Top = 1.771654!
        Me.txtMskSaikaPlWrTaniWeight.Width = 1.283465!
        '
        'txtSgSaikaPlWrTaniWeight
        '
        Me.txtSgSaikaPlWrTaniWeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgSaikaPlWrTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgSaikaPlWrTaniWeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgSaikaPlWrTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgSaikaPlWrTaniWeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgSaikaPlWrTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgSaikaPlWrTaniWeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgSaikaPlWrTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgSaikaPlWrTaniWeight.Height = 0.1968504!
        Me.txtSgSaikaPlWrTaniWeight.Left = 2.649606!
        Me.txtSgSaikaPlWrTaniWeight.Name = "txtSgSaikaPlWrTaniWeight"
        Me.txtSgSaikaPlWrTaniWeight.Style = "text-align: right; "
        Me.txtSgSaikaPlWrTaniWeight.Text = "@ [kg/m ]"
        Me.txtSgSaikaPlWrTaniWeight.Top = 1.771654!
        Me.txtSgSaikaPlWrTaniWeight.Width = 1.283465!
        '
        'txtMskSaikaPlWrChokkei
        '
        Me.txtMskSaikaPlWrChokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskSaikaPlWrChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskSaikaPlWrChokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskSaikaPlWrChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskSaikaPlWrChokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskSaikaPlWrChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskSaikaPlWrChokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskSaikaPlWrChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskSaikaPlWrChokkei.Height = 0.1968504!
        Me.txtMskSaikaPlWrChokkei.Left = 1.366142!
        Me.txtMskSaikaPlWrChokkei.Name = "txtMskSaikaPlWrChokkei"
        Me.txtMskSaikaPlWrChokkei.Style = "text-align: right; "
        Me.txtMskSaikaPlWrChokkei.Text = "@ [ mm  ]"
        Me.txtMskSaikaPlWrChokkei.Top = 1.968504!
        Me.txtMskSaikaPlWrChokkei.Width = 1.283465!
        '
        'txtSgSaikaPlWrChokkei
        '
        Me.txtSgSaikaPlWrChokkei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgSaikaPlWrChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgSaikaPlWrChokkei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgSaikaPlWrChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgSaikaPlWrChokkei.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgSaikaPlWrChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgSaikaPlWrChokkei.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgSaikaPlWrChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgSaikaPlWrChokkei.Height = 0.1968504!
        Me.txtSgSaikaPlWrChokkei.Left = 2.649606!
        Me.txtSgSaikaPlWrChokkei.Name = "txtSgSaikaPlWrChokkei"
        Me.txtSgSaikaPlWrChokkei.Style = "text-align: right; "
        Me.txtSgSaikaPlWrChokkei.Text = "@ [ mm  ]"
        Me.txtSgSaikaPlWrChokkei.Top = 1.968504!
        Me.txtSgSaikaPlWrChokkei.Width = 1.283465!
        '
        'txtMskMaxSouteiTension
        '
        Me.txtMskMaxSouteiTension.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMskMaxSouteiTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskMaxSouteiTension.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMskMaxSouteiTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskMaxSouteiTension.Border.RightColor = System.Drawing.Color.Black
        Me.txtMskMaxSouteiTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskMaxSouteiTension.Border.TopColor = System.Drawing.Color.Black
        Me.txtMskMaxSouteiTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtMskMaxSouteiTension.Height = 0.1968504!
        Me.txtMskMaxSouteiTension.Left = 1.366142!
        Me.txtMskMaxSouteiTension.Name = "txtMskMaxSouteiTension"
        Me.txtMskMaxSouteiTension.Style = "text-align: right; "
        Me.txtMskMaxSouteiTension.Text = "@1 [ @@@ ]"
        Me.txtMskMaxSouteiTension.Top = 2.165354!
        Me.txtMskMaxSouteiTension.Width = 1.283465!
        '
        'TextBox40
        '
        Me.TextBox40.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Height = 0.1968504!
        Me.TextBox40.Left = 2.649606!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "text-align: center; "
        Me.TextBox40.Text = "―――――"
        Me.TextBox40.Top = 2.165354!
        Me.TextBox40.Width = 1.283465!
        '
        'TextBox41
        '
        Me.TextBox41.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Height = 0.1968504!
        Me.TextBox41.Left = 1.366142!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "text-align: center; "
        Me.TextBox41.Text = "―――――"
        Me.TextBox41.Top = 2.362205!
        Me.TextBox41.Width = 1.283465!
        '
        'txtSgMinEnsenTension
        '
        Me.txtSgMinEnsenTension.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSgMinEnsenTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgMinEnsenTension.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSgMinEnsenTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgMinEnsenTension.Border.RightColor = System.Drawing.Color.Black
        Me.txtSgMinEnsenTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgMinEnsenTension.Border.TopColor = System.Drawing.Color.Black
        Me.txtSgMinEnsenTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtSgMinEnsenTension.Height = 0.1968504!
        Me.txtSgMinEnsenTension.Left = 2.649606!
        Me.txtSgMinEnsenTension.Name = "txtSgMinEnsenTension"
        Me.txtSgMinEnsenTension.Style = "text-align: right; "
        Me.txtSgMinEnsenTension.Text = "@1 [ @@@ ]"
        Me.txtSgMinEnsenTension.Top = 2.362205!
        Me.txtSgMinEnsenTension.Width = 1.283465!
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
        Me.txtShiyouJyoukenTitle.Text = "** 設 計 条 件 **"
        Me.txtShiyouJyoukenTitle.Top = 0.0!
        Me.txtShiyouJyoukenTitle.Width = 2.5625!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'ARptTSubSekkeiJyouken
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 3.937008!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaikaPlWrColumnName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskWind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgWind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskTsurikinWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgTsurikinWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskTsurikinDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgTsurikinDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskAvrTsurikinSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgAvrTsurikinSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskWidthRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgWidthRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskWidthRenketsuRopeChokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgWidthRenketsuRopeChokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskHeightRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgHeightRenketsuRopeTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskHeightRenketsuRopeRealLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgHeightRenketsuRopeRealLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskSaikaPlWrTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgSaikaPlWrTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskSaikaPlWrChokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgSaikaPlWrChokkei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMskMaxSouteiTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSgMinEnsenTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiyouJyoukenTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents txtShiyouJyoukenTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    ''' <summary>
    ''' TextBox1 to TextBox18 and txtSaikaPlWrColumnName are grey header and row-label cells whose
    ''' designer text prints as is; no code in the class changes them.
    ''' </summary>
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSaikaPlWrColumnName As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Top-left corner cell above the row labels; its text is Nothing, so it prints as an empty
    ''' grey box.
    ''' </summary>
    Friend WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each txtMsk cell sits at Left 1.366142 under the maximum-load heading and each txtSg cell at
    ''' Left 2.649606 under the working heading; the designer text, such as "@ [m/sec]", is the
    ''' template whose single "@" the fill routines replace, leaving the bracketed unit.
    ''' </summary>
    Friend WithEvents txtMskWind As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgWind As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskTsurikinWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgTsurikinWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskTsurikinDanmenseki As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgTsurikinDanmenseki As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskAvrTsurikinSpace As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgAvrTsurikinSpace As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskWidthRenketsuRopeTaniWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgWidthRenketsuRopeTaniWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskWidthRenketsuRopeChokkei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgWidthRenketsuRopeChokkei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskHeightRenketsuRopeTaniWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgHeightRenketsuRopeTaniWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskHeightRenketsuRopeRealLength As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgHeightRenketsuRopeRealLength As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskSaikaPlWrTaniWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgSaikaPlWrTaniWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskSaikaPlWrChokkei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSgSaikaPlWrChokkei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMskMaxSouteiTension As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This dash cell is fixed because only the maximum load case has a maximum assumed tension.
    ''' Likewise, only the working case has a minimum stringing tension.
    ''' </summary>
    Friend WithEvents TextBox40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox41 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Paired with TextBox41 on the row at Top 2.362205: the left cell is a fixed dash and this
    ''' right cell receives the minimum stringing tension.
    ''' </summary>
    Friend WithEvents txtSgMinEnsenTension As DataDynamics.ActiveReports.TextBox
#End Region

    ''' <summary>
    ''' Both fill routines overwrite the designer templates. After the first run no "@" is left, so
    ''' running it again on the same instance leaves the first values in place. Build a new instance
    ''' for fresh data.
    ''' </summary>
    Private Sub ARptTSubSekkeiJyouken_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Each routine touches only its own column's cells, so swapping these two calls would not
        ' change the output; an exception in the first call skips the second, leaving the right
        ' column's templates unfilled.
        Call SekkeiJyoukenMSK()     '設計条件のデータをセットする(Max)
        Call SekkeiJyoukenSG()      '設計条件のデータをセットする(SG)
    End Sub
    '****************************************************
    '     機能： 設計条件データ取得(Max)
    '   戻り値：無し
    '   機能説明：設計条件のデータをセットする(Max)
    '   備考：
    '****************************************************
    Private Sub SekkeiJyoukenMSK()

        ' Tension cells use "@1" for the value and "@@@" for the unit. The separate tokens keep
        ' the single-"@" pattern used by the other cells apart from the unit slot.
        Dim strTempNUM As String = String.Empty
        ' Set only in the kgf-input, kN-print branch below; the kgf string is likewise set only in
        ' the opposite branch, so each stays empty when the units match.
        Dim strTensionKNData As String = String.Empty
        Dim strTensionKGfData As String = String.Empty

        '風速
        txtMskWind.Text = txtMskWind.Text.Replace("@", _InputData.MSK_Wind)
        '吊金車重量
        txtMskTsurikinWeight.Text = txtMskTsurikinWeight.Text.Replace("@", _InputData.MSK_TsurikinWeight)
        '吊金車断面積
        txtMskTsurikinDanmenseki.Text = txtMskTsurikinDanmenseki.Text.Replace("@", _InputData.MSK_TsurikinDanmenseki)
        '平均吊金車間隔
        txtMskAvrTsurikinSpace.Text = txtMskAvrTsurikinSpace.Text.Replace("@", _InputData.MSK_AvrTsurikinSpace)
        '横連結ロープ単位重量
        If Convert.ToDecimal(_InputData.MSK_WidthRenketsuRopeTaniWeight) = 0 Then
            ' A zero value prints as a dash; for example a value of 0.00 converts to 0 and the
            ' cell reads "――― [kg/m ]". Only the six rope and powerline cells get this test, so
            ' wind, weight, area and spacing print zero as a number. A value Convert.ToDecimal
            ' cannot parse throws and ends the rest of the fill.
            txtMskWidthRenketsuRopeTaniWeight.Text = txtMskWidthRenketsuRopeTaniWeight.Text.Replace("@", "―――")
        Else
            ' Any non-zero value is inserted unchanged, so a negative value also prints as a
            ' number rather than a dash.
            txtMskWidthRenketsuRopeTaniWeight.Text = txtMskWidthRenketsuRopeTaniWeight.Text.Replace("@", _InputData.MSK_WidthRenketsuRopeTaniWeight)
        End If
        '横連結ロープ直径
        If Convert.ToDecimal(_InputData.MSK_WidthRenketsuRopeChokkei) = 0 Then
            txtMskWidthRenketsuRopeChokkei.Text = txtMskWidthRenketsuRopeChokkei.Text.Replace("@", "―――")
        Else
            txtMskWidthRenketsuRopeChokkei.Text = txtMskWidthRenketsuRopeChokkei.Text.Replace("@", _InputData.MSK_WidthRenketsuRopeChokkei)
        End If
        '縦連結ロープ単位重量
        If Convert.ToDecimal(_InputData.MSK_HeightRenketsuRopeTaniWeight) = 0 Then
            txtMskHeightRenketsuRopeTaniWeight.Text = txtMskHeightRenketsuRopeTaniWeight.Text.Replace("@", "―――")
        Else
            txtMskHeightRenketsuRopeTaniWeight.Text = txtMskHeightRenketsuRopeTaniWeight.Text.Replace("@", _InputData.MSK_HeightRenketsuRopeTaniWeight)
        End If
        '縦連結ロープ実長
        If Convert.ToDecimal(_InputData.MSK_HeightRenketsuRopeRealLength) = 0 Then
            txtMskHeightRenketsuRopeRealLength.Text = txtMskHeightRenketsuRopeRealLength.Text.Replace("@", "―――")
        Else
            txtMskHeightRenketsuRopeRealLength.Text = txtMskHeightRenketsuRopeRealLength.Text.Replace("@", _InputData.MSK_HeightRenketsuRopeRealLength)
        End If
        '載荷電力線(ロープ)単位重量
        If Convert.ToDecimal(_InputData.MSK_SaikaPLWRTaniWeight) = 0 Then
            txtMskSaikaPlWrTaniWeight.Text = txtMskSaikaPlWrTaniWeight.Text.Replace("@", "―――")
        Else
            txtMskSaikaPlWrTaniWeight.Text = txtMskSaikaPlWrTaniWeight.Text.Replace("@", _InputData.MSK_SaikaPLWRTaniWeight)
        End If
        '載荷電力線(ロープ)直径
        If Convert.ToDecimal(_InputData.MSK_SaikaPLWRChokkei) = 0 Then
            txtMskSaikaPlWrChokkei.Text = txtMskSaikaPlWrChokkei.Text.Replace("@", "―――")
        Else
            txtMskSaikaPlWrChokkei.Text = txtMskSaikaPlWrChokkei.Text.Replace("@", _InputData.MSK_SaikaPLWRChokkei)
        End If
        '最大想定張力
        If _InputTani AndAlso _PrintTani Then
            ' "kN " has a trailing space so both unit labels are three characters and the bracket
            ' stays aligned with "kgf".
            txtMskMaxSouteiTension.Text = txtMskMaxSouteiTension.Text.Replace("@1", _InputData.MSK_MaxSouteiTension) _
                                                                     .Replace("@@@", "kN ")
        ElseIf Not _InputTani AndAlso Not _PrintTani Then
            ' When both flags agree, the stored value is inserted with no conversion or rounding,
            ' so its printed precision is whatever the input holds. Example: a kgf input of 1500
            ' turns "@1 [ @@@ ]" into "1500 [ kgf ]".
            txtMskMaxSouteiTension.Text = txtMskMaxSouteiTension.Text.Replace("@1", _InputData.MSK_MaxSouteiTension) _
                                                                     .Replace("@@@", "kgf")
        Else
            ' Reached only when the two flags differ, so exactly one of the two inner tests holds
            ' and the cell is always filled.
            If _InputTani AndAlso Not _PrintTani Then
                ' kN is converted to kgf and rounded to a whole number with "0". For example, a
                ' converted 1019.72 prints as "1020 [ kgf]".
                strTensionKGfData = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_InputData.MSK_MaxSouteiTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.KNtoKGf).ToString("0")
                txtMskMaxSouteiTension.Text = txtMskMaxSouteiTension.Text.Replace("@1", strTensionKGfData) _
                                                                         .Replace("@@@", "kgf")

            ElseIf Not _InputTani AndAlso _PrintTani Then
                ' kgf is converted to kN and kept to two decimals with "0.00". For example, a
                ' converted 9.8067 prints as "9.81 [ kN ]".
                strTensionKNData = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_InputData.MSK_MaxSouteiTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.KGftoKN).ToString("0.00")
                ' The unit label follows the print flag, not the input flag, so the converted
                ' number and its label always match.
                txtMskMaxSouteiTension.Text = txtMskMaxSouteiTension.Text.Replace("@1", strTensionKNData) _
                                                                         .Replace("@@@", "kN ")
            End If
        End If

    End Sub
    '****************************************************
    '     機能： 設計条件データ取得(SG)
    '   戻り値：無し
    '   機能説明：設計条件のデータをセットする(SG)
    '   備考：
    '****************************************************
    Private Sub SekkeiJyoukenSG()

        ' Mirrors the maximum-load fill using the SG_ properties and the txtSg cells; the only row
        ' that differs is tension, where this column fills the minimum stringing tension instead
        ' of the maximum assumed one.
        Dim strTempNUM As String = String.Empty
        Dim strTensionKNData As String = String.Empty
        Dim strTensionKGfData As String = String.Empty

        '風速
        txtSgWind.Text = txtSgWind.Text.Replace("@", _InputData.SG_Wind)
        '吊金車重量
        txtSgTsurikinWeight.Text = txtSgTsurikinWeight.Text.Replace("@", _InputData.SG_TsurikinWeight)
        '吊金車断面積
        txtSgTsurikinDanmenseki.Text = txtSgTsurikinDanmenseki.Text.Replace("@", _InputData.SG_TsurikinDanmenseki)
        '平均吊金車間隔
        txtSgAvrTsurikinSpace.Text = txtSgAvrTsurikinSpace.Text.Replace("@", _InputData.SG_AvrTsurikinSpace)
        '横連結ロープ単位重量
        If Convert.ToDecimal(_InputData.SG_WidthRenketsuRopeTaniWeight) = 0 Then
            ' Same zero-to-dash rule as the left column, checked against this column's own value,
            ' so one column can show a dash while the other shows a number for the same row.
            txtSgWidthRenketsuRopeTaniWeight.Text = txtSgWidthRenketsuRopeTaniWeight.Text.Replace("@", "―――")
        Else
            txtSgWidthRenketsuRopeTaniWeight.Text = txtSgWidthRenketsuRopeTaniWeight.Text.Replace("@", _InputData.SG_WidthRenketsuRopeTaniWeight)
        End If
        '横連結ロープ直径
        If Convert.ToDecimal(_InputData.SG_WidthRenketsuRopeChokkei) = 0 Then
            txtSgWidthRenketsuRopeChokkei.Text = txtSgWidthRenketsuRopeChokkei.Text.Replace("@", "―――")
        Else
            txtSgWidthRenketsuRopeChokkei.Text = txtSgWidthRenketsuRopeChokkei.Text.Replace("@", _InputData.SG_WidthRenketsuRopeChokkei)
        End If
        '縦連結ロープ単位重量
        If Convert.ToDecimal(_InputData.SG_HeightRenketsuRopeTaniWeight) = 0 Then
            txtSgHeightRenketsuRopeTaniWeight.Text = txtSgHeightRenketsuRopeTaniWeight.Text.Replace("@", "―――")
        Else
            txtSgHeightRenketsuRopeTaniWeight.Text = txtSgHeightRenketsuRopeTaniWeight.Text.Replace("@", _InputData.SG_HeightRenketsuRopeTaniWeight)
        End If
        '縦連結ロープ実長
        If Convert.ToDecimal(_InputData.SG_HeightRenketsuRopeRealLength) = 0 Then
            txtSgHeightRenketsuRopeRealLength.Text = txtSgHeightRenketsuRopeRealLength.Text.Replace("@", "―――")
        Else
            txtSgHeightRenketsuRopeRealLength.Text = txtSgHeightRenketsuRopeRealLength.Text.Replace("@", _InputData.SG_HeightRenketsuRopeRealLength)
        End If
        '載荷電力線(ロープ)単位重量
        If Convert.ToDecimal(_InputData.SG_SaikaPLWRTaniWeight) = 0 Then
            txtSgSaikaPlWrTaniWeight.Text = txtSgSaikaPlWrTaniWeight.Text.Replace("@", "―――")
        Else
            txtSgSaikaPlWrTaniWeight.Text = txtSgSaikaPlWrTaniWeight.Text.Replace("@", _InputData.SG_SaikaPLWRTaniWeight)
        End If
        '載荷電力線(ロープ)直径
        If Convert.ToDecimal(_InputData.SG_SaikaPLWRChokkei) = 0 Then
            txtSgSaikaPlWrChokkei.Text = txtSgSaikaPlWrChokkei.Text.Replace("@", "―――")
        Else
            txtSgSaikaPlWrChokkei.Text = txtSgSaikaPlWrChokkei.Text.Replace("@", _InputData.SG_SaikaPLWRChokkei)
        End If
        '最小延線張力
        If _InputTani AndAlso _PrintTani Then
            ' Worked trace with both flags True and a value of 12.5: "@1 [ @@@ ]" becomes "12.5 [
            ' @@@ ]" after the first Replace, then "12.5 [ kN  ]" after the second.
            txtSgMinEnsenTension.Text = txtSgMinEnsenTension.Text.Replace("@1", _InputData.SG_MinEnsenTension) _
                                                                 .Replace("@@@", "kN ")
        ElseIf Not _InputTani AndAlso Not _PrintTani Then
            txtSgMinEnsenTension.Text = txtSgMinEnsenTension.Text.Replace("@1", _InputData.SG_MinEnsenTension) _
                                                                 .Replace("@@@", "kgf")
        Else
            If _InputTani AndAlso Not _PrintTani Then
                ' Rounded to a whole kgf, the same as the load-case column, so both tension cells
                ' show the same precision for the same print unit.
                strTensionKGfData = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_InputData.SG_MinEnsenTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.KNtoKGf).ToString("0")
                txtSgMinEnsenTension.Text = txtSgMinEnsenTension.Text.Replace("@1", strTensionKGfData) _
                                                                     .Replace("@@@", "kgf")
            ElseIf Not _InputTani AndAlso _PrintTani Then
                ' Kept to two decimals with "0.00", the same precision as the left column's kN
                ' conversion, so both tension cells match when printed in kN.
                strTensionKNData = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_InputData.SG_MinEnsenTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.KGftoKN).ToString("0.00")
                txtSgMinEnsenTension.Text = txtSgMinEnsenTension.Text.Replace("@1", strTensionKNData) _
                                                                     .Replace("@@@", "kN ")
            End If
        End If

    End Sub
End Class
