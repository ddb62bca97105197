<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARptTSubShijisen
  Inherits DataDynamics.ActiveReports.ActiveReport3

  'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  'デザイナで必要です。
  Private WithEvents Detail As DataDynamics.ActiveReports.Detail
  '注意: 以下のプロシージャはデザイナで必要です。
  'デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptTSubShijisen))
    Me.Detail = New DataDynamics.ActiveReports.Detail
    Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
    Me.txtShiyouJyoukenTitle = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
    Me.glpShijisenPL = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
    Me.txtPlSyubetsu = New DataDynamics.ActiveReports.TextBox
    Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
    Me.txtPlSize = New DataDynamics.ActiveReports.TextBox
    Me.txtPlDanseikeisuu = New DataDynamics.ActiveReports.TextBox
    Me.txtPlSenBoutyouKeisuu = New DataDynamics.ActiveReports.TextBox
    Me.txtPlDanmenseki = New DataDynamics.ActiveReports.TextBox
    Me.txtPlChokkei = New DataDynamics.ActiveReports.TextBox
    Me.txtPlTaniWeight = New DataDynamics.ActiveReports.TextBox
    Me.txtPlTension = New DataDynamics.ActiveReports.TextBox
    Me.lblPlSenBoutyouKeisuuBekijyou = New DataDynamics.ActiveReports.Label
    Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
    Me.glpShijisenWR = New DataDynamics.ActiveReports.GroupHeader
    Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
    Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
    Me.txtRopeSetudanKajyuuColumn = New DataDynamics.ActiveReports.TextBox
    Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
    Me.txtWrSyubetsu = New DataDynamics.ActiveReports.TextBox
    Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
    Me.txtWrSenSyubetsu = New DataDynamics.ActiveReports.TextBox
    Me.txtWrDanseikeisuu = New DataDynamics.ActiveReports.TextBox
    Me.txtWrKei = New DataDynamics.ActiveReports.TextBox
    Me.txtWrJyousouSosenkei = New DataDynamics.ActiveReports.TextBox
    Me.txtWrDanmenseki = New DataDynamics.ActiveReports.TextBox
    Me.txtWrSetsudanKajyuu = New DataDynamics.ActiveReports.TextBox
    Me.txtWrTaniWeight = New DataDynamics.ActiveReports.TextBox
    Me.GroupFooter3 = New DataDynamics.ActiveReports.GroupFooter
    CType(Me.txtShiyouJyoukenTitle, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPlSyubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPlSize, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPlDanseikeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPlSenBoutyouKeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPlDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPlChokkei, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPlTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPlTension, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPlSenBoutyouKeisuuBekijyou, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtRopeSetudanKajyuuColumn, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWrSyubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWrSenSyubetsu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWrDanseikeisuu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWrKei, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWrJyousouSosenkei, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWrDanmenseki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWrSetsudanKajyuu, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWrTaniWeight, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0.0!
    Me.Detail.Height = 0.0!
    Me.Detail.Name = "Detail"
    Me.Detail.Visible = False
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
    Me.txtShiyouJyoukenTitle.Text = "** 仕 様 条 件（支持線@@@） **"
    Me.txtShiyouJyoukenTitle.Top = 0.0!
    Me.txtShiyouJyoukenTitle.Width = 2.666667!
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Height = 0.0!
    Me.GroupFooter1.Name = "GroupFooter1"
    Me.GroupFooter1.Visible = False
    '
    'glpShijisenPL
    '
    Me.glpShijisenPL.CanShrink = True
    Me.glpShijisenPL.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.txtPlSyubetsu, Me.TextBox23, Me.txtPlSize, Me.txtPlDanseikeisuu, Me.txtPlSenBoutyouKeisuu, Me.txtPlDanmenseki, Me.txtPlChokkei, Me.txtPlTaniWeight, Me.txtPlTension, Me.lblPlSenBoutyouKeisuuBekijyou})
    Me.glpShijisenPL.Height = 1.594488!
    Me.glpShijisenPL.Name = "glpShijisenPL"
    Me.glpShijisenPL.Visible = False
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
    Me.TextBox15.Height = 0.1979167!
    Me.TextBox15.Left = 0.0!
    Me.TextBox15.Name = "TextBox15"
    Me.TextBox15.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox15.Text = "種      別"
    Me.TextBox15.Top = 0.0!
    Me.TextBox15.Width = 0.7708333!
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
    Me.TextBox16.Height = 0.1979167!
    Me.TextBox16.Left = 0.0!
    Me.TextBox16.Name = "TextBox16"
    Me.TextBox16.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox16.Text = "サ  イ  ズ"
    Me.TextBox16.Top = 0.1979167!
    Me.TextBox16.Width = 0.7708333!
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
    Me.TextBox17.Height = 0.1979167!
    Me.TextBox17.Left = 0.0!
    Me.TextBox17.Name = "TextBox17"
    Me.TextBox17.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox17.Text = "弾性係数"
    Me.TextBox17.Top = 0.3958334!
    Me.TextBox17.Width = 0.7708333!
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
    Me.TextBox18.Height = 0.1979167!
    Me.TextBox18.Left = 0.0!
    Me.TextBox18.Name = "TextBox18"
    Me.TextBox18.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox18.Text = "線膨張係数"
    Me.TextBox18.Top = 0.5937501!
    Me.TextBox18.Width = 0.7708333!
    '
    'TextBox19
    '
    Me.TextBox19.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox19.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox19.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox19.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox19.Height = 0.1979167!
    Me.TextBox19.Left = 0.0!
    Me.TextBox19.Name = "TextBox19"
    Me.TextBox19.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox19.Text = "合計断面積"
    Me.TextBox19.Top = 0.7916668!
    Me.TextBox19.Width = 0.7708333!
    '
    'TextBox20
    '
    Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox20.Height = 0.1979167!
    Me.TextBox20.Left = 0.0!
    Me.TextBox20.Name = "TextBox20"
    Me.TextBox20.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox20.Text = "直      径"
    Me.TextBox20.Top = 0.9895835!
    Me.TextBox20.Width = 0.7708333!
    '
    'TextBox21
    '
    Me.TextBox21.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox21.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox21.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox21.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox21.Height = 0.1979167!
    Me.TextBox21.Left = 0.0!
    Me.TextBox21.Name = "TextBox21"
    Me.TextBox21.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox21.Text = "単位重量"
    Me.TextBox21.Top = 1.1875!
    Me.TextBox21.Width = 0.7708333!
    '
    'txtPlSyubetsu
    '
    Me.txtPlSyubetsu.Border.BottomColor = System.Drawing.Color.Black
    Me.txtPlSyubetsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSyubetsu.Border.LeftColor = System.Drawing.Color.Black
    Me.txtPlSyubetsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSyubetsu.Border.RightColor = System.Drawing.Color.Black
    Me.txtPlSyubetsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSyubetsu.Border.TopColor = System.Drawing.Color.Black
    Me.txtPlSyubetsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSyubetsu.CanGrow = False
    Me.txtPlSyubetsu.Height = 0.1979167!
    Me.txtPlSyubetsu.Left = 0.7708333!
    Me.txtPlSyubetsu.Name = "txtPlSyubetsu"
    Me.txtPlSyubetsu.Style = "text-align: center; "
    Me.txtPlSyubetsu.Text = "@"
    Me.txtPlSyubetsu.Top = 0.0!
    Me.txtPlSyubetsu.Width = 1.9375!
    '
    'TextBox23
    '
    Me.TextBox23.Border.BottomColor = System.Drawing.Color.Black
    Me.TextBox23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox23.Border.LeftColor = System.Drawing.Color.Black
    Me.TextBox23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox23.Border.RightColor = System.Drawing.Color.Black
    Me.TextBox23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox23.Border.TopColor = System.Drawing.Color.Black
    Me.TextBox23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.TextBox23.Height = 0.1979167!
    Me.TextBox23.Left = 0.0!
    Me.TextBox23.Name = "TextBox23"
    Me.TextBox23.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox23.Text = "張      力"
    Me.TextBox23.Top = 1.385417!
    Me.TextBox23.Width = 0.7708333!
    '
    'txtPlSize
    '
    Me.txtPlSize.Border.BottomColor = System.Drawing.Color.Black
    Me.txtPlSize.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSize.Border.LeftColor = System.Drawing.Color.Black
    Me.txtPlSize.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSize.Border.RightColor = System.Drawing.Color.Black
    Me.txtPlSize.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSize.Border.TopColor = System.Drawing.Color.Black
    Me.txtPlSize.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSize.CanGrow = False
    Me.txtPlSize.Height = 0.1979167!
    Me.txtPlSize.Left = 0.7708333!
    Me.txtPlSize.Name = "txtPlSize"
    Me.txtPlSize.Style = "text-align: right; "
    Me.txtPlSize.Text = "@ [  mm²  ]"
    Me.txtPlSize.Top = 0.1979167!
    Me.txtPlSize.Width = 1.9375!
    '
    'txtPlDanseikeisuu
    '
    Me.txtPlDanseikeisuu.Border.BottomColor = System.Drawing.Color.Black
    Me.txtPlDanseikeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlDanseikeisuu.Border.LeftColor = System.Drawing.Color.Black
    Me.txtPlDanseikeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlDanseikeisuu.Border.RightColor = System.Drawing.Color.Black
    Me.txtPlDanseikeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlDanseikeisuu.Border.TopColor = System.Drawing.Color.Black
    Me.txtPlDanseikeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlDanseikeisuu.CanGrow = False
    Me.txtPlDanseikeisuu.Height = 0.1979167!
    Me.txtPlDanseikeisuu.Left = 0.7708333!
    Me.txtPlDanseikeisuu.Name = "txtPlDanseikeisuu"
    Me.txtPlDanseikeisuu.Style = "text-align: right; "
    Me.txtPlDanseikeisuu.Text = "@1 [@@@/mm²]"
    Me.txtPlDanseikeisuu.Top = 0.3958334!
    Me.txtPlDanseikeisuu.Width = 1.9375!
    '
    'txtPlSenBoutyouKeisuu
    '
    Me.txtPlSenBoutyouKeisuu.Border.BottomColor = System.Drawing.Color.Black
    Me.txtPlSenBoutyouKeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSenBoutyouKeisuu.Border.LeftColor = System.Drawing.Color.Black
    Me.txtPlSenBoutyouKeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSenBoutyouKeisuu.Border.RightColor = System.Drawing.Color.Black
    Me.txtPlSenBoutyouKeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSenBoutyouKeisuu.Border.TopColor = System.Drawing.Color.Black
    Me.txtPlSenBoutyouKeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlSenBoutyouKeisuu.CanGrow = False
    Me.txtPlSenBoutyouKeisuu.Height = 0.1979167!
    Me.txtPlSenBoutyouKeisuu.Left = 0.7708333!
    Me.txtPlSenBoutyouKeisuu.Name = "txtPlSenBoutyouKeisuu"
    Me.txtPlSenBoutyouKeisuu.Style = "text-align: right; "
    Me.txtPlSenBoutyouKeisuu.Text = "@ × 10  [ 1/℃  ]"
    Me.txtPlSenBoutyouKeisuu.Top = 0.5937501!
    Me.txtPlSenBoutyouKeisuu.Width = 1.9375!
    '
    'txtPlDanmenseki
    '
    Me.txtPlDanmenseki.Border.BottomColor = System.Drawing.Color.Black
    Me.txtPlDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlDanmenseki.Border.LeftColor = System.Drawing.Color.Black
    Me.txtPlDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlDanmenseki.Border.RightColor = System.Drawing.Color.Black
    Me.txtPlDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlDanmenseki.Border.TopColor = System.Drawing.Color.Black
    Me.txtPlDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlDanmenseki.CanGrow = False
    Me.txtPlDanmenseki.Height = 0.1979167!
    Me.txtPlDanmenseki.Left = 0.7708333!
    Me.txtPlDanmenseki.Name = "txtPlDanmenseki"
    Me.txtPlDanmenseki.Style = "text-align: right; "
    Me.txtPlDanmenseki.Text = "@ [  mm²  ]"
    Me.txtPlDanmenseki.Top = 0.7916668!
    Me.txtPlDanmenseki.Width = 1.9375!
    '
    'txtPlChokkei
    '
    Me.txtPlChokkei.Border.BottomColor = System.Drawing.Color.Black
    Me.txtPlChokkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlChokkei.Border.LeftColor = System.Drawing.Color.Black
    Me.txtPlChokkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlChokkei.Border.RightColor = System.Drawing.Color.Black
    Me.txtPlChokkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlChokkei.Border.TopColor = System.Drawing.Color.Black
    Me.txtPlChokkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlChokkei.CanGrow = False
    Me.txtPlChokkei.Height = 0.1979167!
    Me.txtPlChokkei.Left = 0.7708333!
    Me.txtPlChokkei.Name = "txtPlChokkei"
    Me.txtPlChokkei.Style = "text-align: right; "
    Me.txtPlChokkei.Text = "@ [  mm   ]"
    Me.txtPlChokkei.Top = 0.9895835!
    Me.txtPlChokkei.Width = 1.9375!
    '
    'txtPlTaniWeight
    '
    Me.txtPlTaniWeight.Border.BottomColor = System.Drawing.Color.Black
    Me.txtPlTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlTaniWeight.Border.LeftColor = System.Drawing.Color.Black
    Me.txtPlTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlTaniWeight.Border.RightColor = System.Drawing.Color.Black
    Me.txtPlTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlTaniWeight.Border.TopColor = System.Drawing.Color.Black
    Me.txtPlTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlTaniWeight.CanGrow = False
    Me.txtPlTaniWeight.Height = 0.1979167!
    Me.txtPlTaniWeight.Left = 0.7708333!
    Me.txtPlTaniWeight.Name = "txtPlTaniWeight"
    Me.txtPlTaniWeight.Style = "text-align: right; "
    Me.txtPlTaniWeight.Text = "@ [ kg/m  ]"
    Me.txtPlTaniWeight.Top = 1.1875!
    Me.txtPlTaniWeight.Width = 1.9375!
    '
    'txtPlTension
    '
    Me.txtPlTension.Border.BottomColor = System.Drawing.Color.Black
    Me.txtPlTension.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlTension.Border.LeftColor = System.Drawing.Color.Black
    Me.txtPlTension.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlTension.Border.RightColor = System.Drawing.Color.Black
    Me.txtPlTension.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlTension.Border.TopColor = System.Drawing.Color.Black
    Me.txtPlTension.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtPlTension.CanGrow = False
    Me.txtPlTension.Height = 0.1979167!
    Me.txtPlTension.Left = 0.7708333!
    Me.txtPlTension.Name = "txtPlTension"
    Me.txtPlTension.Style = "text-align: right; "
    Me.txtPlTension.Text = "@1 [  @@@  ]"
    Me.txtPlTension.Top = 1.385417!
    Me.txtPlTension.Width = 1.9375!
    '
    'lblPlSenBoutyouKeisuuBekijyou
    '
    Me.lblPlSenBoutyouKeisuuBekijyou.Border.BottomColor = System.Drawing.Color.Black
    Me.lblPlSenBoutyouKeisuuBekijyou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.lblPlSenBoutyouKeisuuBekijyou.Border.LeftColor = System.Drawing.Color.Black
    Me.lblPlSenBoutyouKeisuuBekijyou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.lblPlSenBoutyouKeisuuBekijyou.Border.RightColor = System.Drawing.Color.Black
    Me.lblPlSenBoutyouKeisuuBekijyou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.lblPlSenBoutyouKeisuuBekijyou.Border.TopColor = System.Drawing.Color.Black
    Me.lblPlSenBoutyouKeisuuBekijyou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.lblPlSenBoutyouKeisuuBekijyou.Height = 0.1145833!
    Me.lblPlSenBoutyouKeisuuBekijyou.HyperLink = Nothing
    Me.lblPlSenBoutyouKeisuuBekijyou.Left = 2.0!
    Me.lblPlSenBoutyouKeisuuBekijyou.Name = "lblPlSenBoutyouKeisuuBekijyou"
    Me.lblPlSenBoutyouKeisuuBekijyou.Style = "font-size: 5pt; vertical-align: bottom; "
    Me.lblPlSenBoutyouKeisuuBekijyou.Text = "-6"
    Me.lblPlSenBoutyouKeisuuBekijyou.Top = 0.5833333!
    Me.lblPlSenBoutyouKeisuuBekijyou.Width = 0.1145833!
    '
    'GroupFooter2
    '
    Me.GroupFooter2.Height = 0.0!
    Me.GroupFooter2.Name = "GroupFooter2"
    Me.GroupFooter2.Visible = False
    '
    'glpShijisenWR
    '
    Me.glpShijisenWR.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.txtRopeSetudanKajyuuColumn, Me.TextBox7, Me.txtWrSyubetsu, Me.TextBox6, Me.txtWrSenSyubetsu, Me.txtWrDanseikeisuu, Me.txtWrKei, Me.txtWrJyousouSosenkei, Me.txtWrDanmenseki, Me.txtWrSetsudanKajyuu, Me.txtWrTaniWeight})
    Me.glpShijisenWR.Height = 1.594488!
    Me.glpShijisenWR.Name = "glpShijisenWR"
    Me.glpShijisenWR.Visible = False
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
    Me.TextBox1.Text = "種      別"
    Me.TextBox1.Top = 0.0!
    Me.TextBox1.Width = 0.7708333!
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
    Me.TextBox2.Text = "線  種  別"
    Me.TextBox2.Top = 0.1979167!
    Me.TextBox2.Width = 0.7708333!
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
    Me.TextBox3.Text = "弾性係数"
    Me.TextBox3.Top = 0.3958334!
    Me.TextBox3.Width = 0.7708333!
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
    Me.TextBox4.Text = "ロープ径"
    Me.TextBox4.Top = 0.5937501!
    Me.TextBox4.Width = 0.7708333!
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
    Me.TextBox5.Height = 0.1979167!
    Me.TextBox5.Left = 0.0!
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox5.Text = "上層素線径"
    Me.TextBox5.Top = 0.7916668!
    Me.TextBox5.Width = 0.7708333!
    '
    'txtRopeSetudanKajyuuColumn
    '
    Me.txtRopeSetudanKajyuuColumn.Border.BottomColor = System.Drawing.Color.Black
    Me.txtRopeSetudanKajyuuColumn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtRopeSetudanKajyuuColumn.Border.LeftColor = System.Drawing.Color.Black
    Me.txtRopeSetudanKajyuuColumn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtRopeSetudanKajyuuColumn.Border.RightColor = System.Drawing.Color.Black
    Me.txtRopeSetudanKajyuuColumn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtRopeSetudanKajyuuColumn.Border.TopColor = System.Drawing.Color.Black
    Me.txtRopeSetudanKajyuuColumn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtRopeSetudanKajyuuColumn.Height = 0.1979167!
    Me.txtRopeSetudanKajyuuColumn.Left = 0.0!
    Me.txtRopeSetudanKajyuuColumn.Name = "txtRopeSetudanKajyuuColumn"
    Me.txtRopeSetudanKajyuuColumn.Style = "text-align: center; background-color: #E0E0E0; "
    Me.txtRopeSetudanKajyuuColumn.Text = "断 面 積"
    Me.txtRopeSetudanKajyuuColumn.Top = 0.9895835!
    Me.txtRopeSetudanKajyuuColumn.Width = 0.7708333!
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
    Me.TextBox7.Height = 0.1979167!
    Me.TextBox7.Left = 0.0!
    Me.TextBox7.Name = "TextBox7"
    Me.TextBox7.Style = "text-align: center; background-color: #E0E0E0; "
    Me.TextBox7.Text = "切断荷重"
    Me.TextBox7.Top = 1.1875!
    Me.TextBox7.Width = 0.7708333!
    '
    'txtWrSyubetsu
    '
    Me.txtWrSyubetsu.Border.BottomColor = System.Drawing.Color.Black
    Me.txtWrSyubetsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSyubetsu.Border.LeftColor = System.Drawing.Color.Black
    Me.txtWrSyubetsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSyubetsu.Border.RightColor = System.Drawing.Color.Black
    Me.txtWrSyubetsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSyubetsu.Border.TopColor = System.Drawing.Color.Black
    Me.txtWrSyubetsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSyubetsu.CanGrow = False
    Me.txtWrSyubetsu.Height = 0.1979167!
    Me.txtWrSyubetsu.Left = 0.7708333!
    Me.txtWrSyubetsu.Name = "txtWrSyubetsu"
    Me.txtWrSyubetsu.Style = "text-align: center; "
    Me.txtWrSyubetsu.Text = "@"
    Me.txtWrSyubetsu.Top = 0.0!
    Me.txtWrSyubetsu.Width = 1.9375!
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
    Me.TextBox6.Text = "単位重量"
    Me.TextBox6.Top = 1.385417!
    Me.TextBox6.Width = 0.7708333!
    '
    'txtWrSenSyubetsu
    '
    Me.txtWrSenSyubetsu.Border.BottomColor = System.Drawing.Color.Black
    Me.txtWrSenSyubetsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSenSyubetsu.Border.LeftColor = System.Drawing.Color.Black
    Me.txtWrSenSyubetsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSenSyubetsu.Border.RightColor = System.Drawing.Color.Black
    Me.txtWrSenSyubetsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSenSyubetsu.Border.TopColor = System.Drawing.Color.Black
    Me.txtWrSenSyubetsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSenSyubetsu.CanGrow = False
    Me.txtWrSenSyubetsu.Height = 0.1979167!
    Me.txtWrSenSyubetsu.Left = 0.7708333!
    Me.txtWrSenSyubetsu.Name = "txtWrSenSyubetsu"
    Me.txtWrSenSyubetsu.Style = "text-align: center; "
    Me.txtWrSenSyubetsu.Text = "@"
    Me.txtWrSenSyubetsu.Top = 0.1979167!
    Me.txtWrSenSyubetsu.Width = 1.9375!
    '
    'txtWrDanseikeisuu
    '
    Me.txtWrDanseikeisuu.Border.BottomColor = System.Drawing.Color.Black
    Me.txtWrDanseikeisuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrDanseikeisuu.Border.LeftColor = System.Drawing.Color.Black
    Me.txtWrDanseikeisuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrDanseikeisuu.Border.RightColor = System.Drawing.Color.Black
    Me.txtWrDanseikeisuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrDanseikeisuu.Border.TopColor = System.Drawing.Color.Black
    Me.txtWrDanseikeisuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrDanseikeisuu.CanGrow = False
    Me.txtWrDanseikeisuu.Height = 0.1979167!
    Me.txtWrDanseikeisuu.Left = 0.7708333!
    Me.txtWrDanseikeisuu.Name = "txtWrDanseikeisuu"
    Me.txtWrDanseikeisuu.Style = "text-align: right; "
    Me.txtWrDanseikeisuu.Text = "@1 [@@@/mm²]"
    Me.txtWrDanseikeisuu.Top = 0.3958334!
    Me.txtWrDanseikeisuu.Width = 1.9375!
    '
    'txtWrKei
    '
    Me.txtWrKei.Border.BottomColor = System.Drawing.Color.Black
    Me.txtWrKei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrKei.Border.LeftColor = System.Drawing.Color.Black
    Me.txtWrKei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrKei.Border.RightColor = System.Drawing.Color.Black
    Me.txtWrKei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrKei.Border.TopColor = System.Drawing.Color.Black
    Me.txtWrKei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrKei.CanGrow = False
    Me.txtWrKei.Height = 0.1979167!
    Me.txtWrKei.Left = 0.7708333!
    Me.txtWrKei.Name = "txtWrKei"
    Me.txtWrKei.Style = "text-align: right; "
    Me.txtWrKei.Text = "@ [  mm   ]"
    Me.txtWrKei.Top = 0.5937501!
    Me.txtWrKei.Width = 1.9375!
    '
    'txtWrJyousouSosenkei
    '
    Me.txtWrJyousouSosenkei.Border.BottomColor = System.Drawing.Color.Black
    Me.txtWrJyousouSosenkei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrJyousouSosenkei.Border.LeftColor = System.Drawing.Color.Black
    Me.txtWrJyousouSosenkei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrJyousouSosenkei.Border.RightColor = System.Drawing.Color.Black
    Me.txtWrJyousouSosenkei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrJyousouSosenkei.Border.TopColor = System.Drawing.Color.Black
    Me.txtWrJyousouSosenkei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrJyousouSosenkei.CanGrow = False
    Me.txtWrJyousouSosenkei.Height = 0.1979167!
    Me.txtWrJyousouSosenkei.Left = 0.7708333!
    Me.txtWrJyousouSosenkei.Name = "txtWrJyousouSosenkei"
    Me.txtWrJyousouSosenkei.Style = "text-align: right; "
    Me.txtWrJyousouSosenkei.Text = "@ [  mm   ]"
    Me.txtWrJyousouSosenkei.Top = 0.7916668!
    Me.txtWrJyousouSosenkei.Width = 1.9375!
    '
    'txtWrDanmenseki
    '
    Me.txtWrDanmenseki.Border.BottomColor = System.Drawing.Color.Black
    Me.txtWrDanmenseki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrDanmenseki.Border.LeftColor = System.Drawing.Color.Black
    Me.txtWrDanmenseki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrDanmenseki.Border.RightColor = System.Drawing.Color.Black
    Me.txtWrDanmenseki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrDanmenseki.Border.TopColor = System.Drawing.Color.Black
    Me.txtWrDanmenseki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrDanmenseki.CanGrow = False
    Me.txtWrDanmenseki.Height = 0.1979167!
    Me.txtWrDanmenseki.Left = 0.7708333!
    Me.txtWrDanmenseki.Name = "txtWrDanmenseki"
    Me.txtWrDanmenseki.Style = "text-align: right; "
    Me.txtWrDanmenseki.Text = "@ [  mm²  ]"
    Me.txtWrDanmenseki.Top = 0.9895835!
    Me.txtWrDanmenseki.Width = 1.9375!
    '
    'txtWrSetsudanKajyuu
    '
    Me.txtWrSetsudanKajyuu.Border.BottomColor = System.Drawing.Color.Black
    Me.txtWrSetsudanKajyuu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSetsudanKajyuu.Border.LeftColor = System.Drawing.Color.Black
    Me.txtWrSetsudanKajyuu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSetsudanKajyuu.Border.RightColor = System.Drawing.Color.Black
    Me.txtWrSetsudanKajyuu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSetsudanKajyuu.Border.TopColor = System.Drawing.Color.Black
    Me.txtWrSetsudanKajyuu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrSetsudanKajyuu.CanGrow = False
    Me.txtWrSetsudanKajyuu.Height = 0.1979167!
    Me.txtWrSetsudanKajyuu.Left = 0.7708333!
    Me.txtWrSetsudanKajyuu.Name = "txtWrSetsudanKajyuu"
    Me.txtWrSetsudanKajyuu.Style = "text-align: right; "
    Me.txtWrSetsudanKajyuu.Text = "@1 [  @@@  ]"
    Me.txtWrSetsudanKajyuu.Top = 1.1875!
    Me.txtWrSetsudanKajyuu.Width = 1.9375!
    '
    'txtWrTaniWeight
    '
    Me.txtWrTaniWeight.Border.BottomColor = System.Drawing.Color.Black
    Me.txtWrTaniWeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrTaniWeight.Border.LeftColor = System.Drawing.Color.Black
    Me.txtWrTaniWeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrTaniWeight.Border.RightColor = System.Drawing.Color.Black
    Me.txtWrTaniWeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrTaniWeight.Border.TopColor = System.Drawing.Color.Black
    Me.txtWrTaniWeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    Me.txtWrTaniWeight.CanGrow = False
    Me.txtWrTaniWeight.Height = 0.1979167!
    Me.txtWrTaniWeight.Left = 0.7708333!
    Me.txtWrTaniWeight.Name = "txtWrTaniWeight"
    Me.txtWrTaniWeight.Style = "text-align: right; "
    Me.txtWrTaniWeight.Text = "@1 [ kg/m  ]"
    Me.txtWrTaniWeight.Top = 1.385417!
    Me.txtWrTaniWeight.Width = 1.9375!
    '
    'GroupFooter3
    '
    Me.GroupFooter3.Height = 0.0!
    Me.GroupFooter3.Name = "GroupFooter3"
    Me.GroupFooter3.Visible = False
    '
    'ARptTSubShijisen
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
    Me.PrintWidth = 2.755906!
    Me.ScriptLanguage = "VB.NET"
    Me.Sections.Add(Me.GroupHeader1)
    Me.Sections.Add(Me.glpShijisenPL)
    Me.Sections.Add(Me.glpShijisenWR)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.GroupFooter3)
    Me.Sections.Add(Me.GroupFooter2)
    Me.Sections.Add(Me.GroupFooter1)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; fo" & _
                "nt-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
    CType(Me.txtShiyouJyoukenTitle, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPlSyubetsu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPlSize, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPlDanseikeisuu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPlSenBoutyouKeisuu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPlDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPlChokkei, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPlTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPlTension, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPlSenBoutyouKeisuuBekijyou, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtRopeSetudanKajyuuColumn, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWrSyubetsu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWrSenSyubetsu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWrDanseikeisuu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWrKei, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWrJyousouSosenkei, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWrDanmenseki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWrSetsudanKajyuu, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWrTaniWeight, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
  Friend WithEvents txtShiyouJyoukenTitle As DataDynamics.ActiveReports.TextBox
  Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
  Friend WithEvents glpShijisenPL As DataDynamics.ActiveReports.GroupHeader
  Friend WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox19 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox20 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtPlSyubetsu As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtPlSize As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtPlDanseikeisuu As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtPlSenBoutyouKeisuu As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtPlDanmenseki As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtPlChokkei As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtPlTaniWeight As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtPlTension As DataDynamics.ActiveReports.TextBox
  Friend WithEvents lblPlSenBoutyouKeisuuBekijyou As DataDynamics.ActiveReports.Label
  Friend WithEvents GroupFooter2 As DataDynamics.ActiveReports.GroupFooter
  Friend WithEvents glpShijisenWR As DataDynamics.ActiveReports.GroupHeader
  Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtRopeSetudanKajyuuColumn As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtWrSyubetsu As DataDynamics.ActiveReports.TextBox
  Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtWrSenSyubetsu As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtWrDanseikeisuu As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtWrKei As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtWrJyousouSosenkei As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtWrDanmenseki As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtWrSetsudanKajyuu As DataDynamics.ActiveReports.TextBox
  Friend WithEvents txtWrTaniWeight As DataDynamics.ActiveReports.TextBox
  Friend WithEvents GroupFooter3 As DataDynamics.ActiveReports.GroupFooter
End Class
