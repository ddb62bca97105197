<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptTSubChidoTyouryokuKeisan
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'ActiveReport はフォームを上書きします。Dispose をオーバーライドします
    'コンポーネントの一覧をクリーンアップするため。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReports デザイナで必要です
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です
    '変更するには、ActiveReports デザイナを使用してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptTSubChidoTyouryokuKeisan))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.txtSpan = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.txtD = New DataDynamics.ActiveReports.TextBox
        Me.txtDDash = New DataDynamics.ActiveReports.TextBox
        Me.txtDMax = New DataDynamics.ActiveReports.TextBox
        Me.txtT = New DataDynamics.ActiveReports.TextBox
        Me.txtTDash = New DataDynamics.ActiveReports.TextBox
        Me.txtTmax = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.txtLDash = New DataDynamics.ActiveReports.TextBox
        Me.txtLmax = New DataDynamics.ActiveReports.TextBox
        Me.txtDeltaD = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.txtShiyouJyoukenTitle = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDDash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTDash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLDash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeltaD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiyouJyoukenTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.txtSpan, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.txtD, Me.txtDDash, Me.txtDMax, Me.txtT, Me.txtTDash, Me.txtTmax, Me.TextBox16, Me.txtLDash, Me.txtLmax, Me.txtDeltaD, Me.TextBox21})
        Me.Detail.Height = 1.447917!
        Me.Detail.Name = "Detail"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Height = 0.1979167!
        Me.TextBox1.Left = 0.1458333!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "text-align: left; "
        Me.TextBox1.Text = "径間長(S)："
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.7291667!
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
        Me.TextBox2.Text = "弛　度(d,d',Dmax)"
        Me.TextBox2.Top = 0.5250001!
        Me.TextBox2.Width = 1.333333!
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
        Me.TextBox3.Text = "張　力(T,T',Tmax)"
        Me.TextBox3.Top = 0.7229168!
        Me.TextBox3.Width = 1.333333!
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
        Me.TextBox4.Text = "横振れ巾(L',Lmax)"
        Me.TextBox4.Top = 0.9208335!
        Me.TextBox4.Width = 1.333333!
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
        Me.TextBox5.Text = "弛度増加量  (⊿d)"
        Me.TextBox5.Top = 1.11875!
        Me.TextBox5.Width = 1.333333!
        '
        'txtSpan
        '
        Me.txtSpan.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSpan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSpan.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSpan.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSpan.Border.RightColor = System.Drawing.Color.Black
        Me.txtSpan.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSpan.Border.TopColor = System.Drawing.Color.Black
        Me.txtSpan.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSpan.Height = 0.1979167!
        Me.txtSpan.Left = 0.875!
        Me.txtSpan.Name = "txtSpan"
        Me.txtSpan.Style = ""
        Me.txtSpan.Text = "@ [ m ]"
        Me.txtSpan.Top = 0.0!
        Me.txtSpan.Width = 2.25!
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
        Me.TextBox6.Text = Nothing
        Me.TextBox6.Top = 0.3270834!
        Me.TextBox6.Width = 1.333333!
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
        Me.TextBox7.Left = 1.333333!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox7.Text = "無　負　荷　時"
        Me.TextBox7.Top = 0.3276165!
        Me.TextBox7.Width = 1.574803!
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
        Me.TextBox8.Left = 2.908136!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox8.Text = "作 　業 　時"
        Me.TextBox8.Top = 0.3276165!
        Me.TextBox8.Width = 1.574803!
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
        Me.TextBox9.Left = 4.48294!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center; background-color: #E0E0E0; "
        Me.TextBox9.Text = "最 大 負 荷 時"
        Me.TextBox9.Top = 0.3276165!
        Me.TextBox9.Width = 1.574803!
        '
        'txtD
        '
        Me.txtD.Border.BottomColor = System.Drawing.Color.Black
        Me.txtD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtD.Border.LeftColor = System.Drawing.Color.Black
        Me.txtD.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtD.Border.RightColor = System.Drawing.Color.Black
        Me.txtD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtD.Border.TopColor = System.Drawing.Color.Black
        Me.txtD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtD.Height = 0.1968504!
        Me.txtD.Left = 1.333333!
        Me.txtD.Name = "txtD"
        Me.txtD.Style = "text-align: right; "
        Me.txtD.Text = "@ [ m ]"
        Me.txtD.Top = 0.5244669!
        Me.txtD.Width = 1.574803!
        '
        'txtDDash
        '
        Me.txtDDash.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDDash.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDDash.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDDash.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDDash.Border.RightColor = System.Drawing.Color.Black
        Me.txtDDash.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDDash.Border.TopColor = System.Drawing.Color.Black
        Me.txtDDash.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDDash.Height = 0.1968504!
        Me.txtDDash.Left = 2.908136!
        Me.txtDDash.Name = "txtDDash"
        Me.txtDDash.Style = "text-align: right; "
        Me.txtDDash.Text = "@ [ m ]"
        Me.txtDDash.Top = 0.5244669!
        Me.txtDDash.Width = 1.574803!
        '
        'txtDMax
        '
        Me.txtDMax.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDMax.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDMax.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDMax.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDMax.Border.RightColor = System.Drawing.Color.Black
        Me.txtDMax.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDMax.Border.TopColor = System.Drawing.Color.Black
        Me.txtDMax.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDMax.Height = 0.1968504!
        Me.txtDMax.Left = 4.48294!
        Me.txtDMax.Name = "txtDMax"
        Me.txtDMax.Style = "text-align: right; "
        Me.txtDMax.Text = "@ [ m ]"
        Me.txtDMax.Top = 0.5244669!
        Me.txtDMax.Width = 1.574803!
        '
        'txtT
        '
        Me.txtT.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtT.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtT.Border.RightColor = System.Drawing.Color.Black
        Me.txtT.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtT.Border.TopColor = System.Drawing.Color.Black
        Me.txtT.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtT.Height = 0.1968504!
        Me.txtT.Left = 1.333333!
        Me.txtT.Name = "txtT"
        Me.txtT.Style = "text-align: right; "
        Me.txtT.Text = "@1 [@@@]"
        Me.txtT.Top = 0.7213173!
        Me.txtT.Width = 1.574803!
        '
        'txtTDash
        '
        Me.txtTDash.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTDash.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTDash.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTDash.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTDash.Border.RightColor = System.Drawing.Color.Black
        Me.txtTDash.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTDash.Border.TopColor = System.Drawing.Color.Black
        Me.txtTDash.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTDash.Height = 0.1968504!
        Me.txtTDash.Left = 2.908136!
        Me.txtTDash.Name = "txtTDash"
        Me.txtTDash.Style = "text-align: right; "
        Me.txtTDash.Text = "@1 [@@@]"
        Me.txtTDash.Top = 0.7213173!
        Me.txtTDash.Width = 1.574803!
        '
        'txtTmax
        '
        Me.txtTmax.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTmax.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTmax.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTmax.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTmax.Border.RightColor = System.Drawing.Color.Black
        Me.txtTmax.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTmax.Border.TopColor = System.Drawing.Color.Black
        Me.txtTmax.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTmax.Height = 0.1968504!
        Me.txtTmax.Left = 4.48294!
        Me.txtTmax.Name = "txtTmax"
        Me.txtTmax.Style = "text-align: right; "
        Me.txtTmax.Text = "@1 [@@@]"
        Me.txtTmax.Top = 0.7213173!
        Me.txtTmax.Width = 1.574803!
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
        Me.TextBox16.Left = 1.333333!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "text-align: center; "
        Me.TextBox16.Text = "―――――――"
        Me.TextBox16.Top = 0.9181678!
        Me.TextBox16.Width = 1.574803!
        '
        'txtLDash
        '
        Me.txtLDash.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLDash.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtLDash.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLDash.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtLDash.Border.RightColor = System.Drawing.Color.Black
        Me.txtLDash.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtLDash.Border.TopColor = System.Drawing.Color.Black
        Me.txtLDash.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtLDash.Height = 0.1968504!
        Me.txtLDash.Left = 2.908136!
        Me.txtLDash.Name = "txtLDash"
        Me.txtLDash.Style = "text-align: right; "
        Me.txtLDash.Text = "@ [ m ]"
        Me.txtLDash.Top = 0.9181678!
        Me.txtLDash.Width = 1.574803!
        '
        'txtLmax
        '
        Me.txtLmax.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtLmax.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtLmax.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtLmax.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtLmax.Height = 0.1968504!
        Me.txtLmax.Left = 4.48294!
        Me.txtLmax.Name = "txtLmax"
        Me.txtLmax.Style = "text-align: right; "
        Me.txtLmax.Text = "@ [ m ]"
        Me.txtLmax.Top = 0.9181678!
        Me.txtLmax.Width = 1.574803!
        '
        'txtDeltaD
        '
        Me.txtDeltaD.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDeltaD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDeltaD.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDeltaD.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDeltaD.Border.RightColor = System.Drawing.Color.Black
        Me.txtDeltaD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDeltaD.Border.TopColor = System.Drawing.Color.Black
        Me.txtDeltaD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtDeltaD.Height = 0.1968504!
        Me.txtDeltaD.Left = 1.333333!
        Me.txtDeltaD.Name = "txtDeltaD"
        Me.txtDeltaD.Style = "text-align: center; "
        Me.txtDeltaD.Text = "@ [ m ]"
        Me.txtDeltaD.Top = 1.115018!
        Me.txtDeltaD.Width = 3.149606!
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
        Me.TextBox21.Height = 0.1968504!
        Me.TextBox21.Left = 4.48294!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; "
        Me.TextBox21.Text = "―――――――"
        Me.TextBox21.Top = 1.115018!
        Me.TextBox21.Width = 1.574803!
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
        Me.txtShiyouJyoukenTitle.Text = "** 弛 度 張 力 計 算 結 果 **"
        Me.txtShiyouJyoukenTitle.Top = 0.0!
        Me.txtShiyouJyoukenTitle.Width = 2.5625!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'ARptTSubChidoTyouryokuKeisan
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
        Me.PrintWidth = 6.116469!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-f" & _
                    "amily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDDash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTDash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTmax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLDash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeltaD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiyouJyoukenTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtShiyouJyoukenTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSpan As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtD As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDDash As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDMax As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTDash As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTmax As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLDash As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmax As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDeltaD As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox
End Class
