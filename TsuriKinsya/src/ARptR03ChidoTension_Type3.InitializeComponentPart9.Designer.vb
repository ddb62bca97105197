Partial Public Class ARptR03ChidoTension_Type3

    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' デザイナ サポートに必要なメソッドです。コード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        Me.txtR39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR39.Border.TopColor = System.Drawing.Color.Black
        Me.txtR39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR39.Height = 0.1496063!
        Me.txtR39.Left = 8.927083!
        Me.txtR39.Name = "txtR39"
        Me.txtR39.Style = "text-align: center; white-space: nowrap; "
        Me.txtR39.Text = Nothing
        Me.txtR39.Top = 2.265699!
        Me.txtR39.Width = 0.472441!
        '
        'txtR40
        '
        Me.txtR40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR40.Border.RightColor = System.Drawing.Color.Black
        Me.txtR40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR40.Border.TopColor = System.Drawing.Color.Black
        Me.txtR40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR40.Height = 0.1496063!
        Me.txtR40.Left = 9.416667!
        Me.txtR40.Name = "txtR40"
        Me.txtR40.Style = "text-align: center; white-space: nowrap; "
        Me.txtR40.Text = Nothing
        Me.txtR40.Top = 2.265699!
        Me.txtR40.Width = 0.472441!
        '
        'txtR41
        '
        Me.txtR41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR41.Border.RightColor = System.Drawing.Color.Black
        Me.txtR41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR41.Border.TopColor = System.Drawing.Color.Black
        Me.txtR41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR41.Height = 0.1496063!
        Me.txtR41.Left = 9.906251!
        Me.txtR41.Name = "txtR41"
        Me.txtR41.Style = "text-align: center; white-space: nowrap; "
        Me.txtR41.Text = Nothing
        Me.txtR41.Top = 2.265699!
        Me.txtR41.Width = 0.472441!
        '
        'txtR42
        '
        Me.txtR42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR42.Border.RightColor = System.Drawing.Color.Black
        Me.txtR42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR42.Border.TopColor = System.Drawing.Color.Black
        Me.txtR42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR42.Height = 0.1496063!
        Me.txtR42.Left = 10.39583!
        Me.txtR42.Name = "txtR42"
        Me.txtR42.Style = "text-align: center; white-space: nowrap; "
        Me.txtR42.Text = Nothing
        Me.txtR42.Top = 2.265699!
        Me.txtR42.Width = 0.472441!
        '
        'TextBox144
        '
        Me.TextBox144.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox144.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox144.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox144.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox144.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox144.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox144.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox144.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox144.Height = 0.1496063!
        Me.TextBox144.Left = 0!
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox144.Text = "R"
        Me.TextBox144.Top = 2.265699!
        Me.TextBox144.Width = 0.472441!
        '
        'txtTNo22
        '
        Me.txtTNo22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Height = 0.1574803!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo22.Text = Nothing
        Me.txtTNo22.Top = 1.341881!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Height = 0.1574803!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo23.Text = Nothing
        Me.txtTNo23.Top = 1.341881!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Height = 0.1574803!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo24.Text = Nothing
        Me.txtTNo24.Top = 1.341881!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Height = 0.1574803!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo25.Text = Nothing
        Me.txtTNo25.Top = 1.341881!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Height = 0.1574803!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo26.Text = Nothing
        Me.txtTNo26.Top = 1.341881!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Height = 0.1574803!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo27.Text = Nothing
        Me.txtTNo27.Top = 1.341881!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Height = 0.1574803!
        Me.txtTNo28.Left = 3.541667!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo28.Text = Nothing
        Me.txtTNo28.Top = 1.341881!
        Me.txtTNo28.Width = 0.472441!
        '
        'txtTNo29
        '
        Me.txtTNo29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Height = 0.1574803!
        Me.txtTNo29.Left = 4.03125!
        Me.txtTNo29.Name = "txtTNo29"
        Me.txtTNo29.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo29.Text = Nothing
        Me.txtTNo29.Top = 1.341881!
        Me.txtTNo29.Width = 0.472441!
        '
        'txtTNo30
        '
        Me.txtTNo30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Height = 0.1574803!
        Me.txtTNo30.Left = 4.520833!
        Me.txtTNo30.Name = "txtTNo30"
        Me.txtTNo30.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo30.Text = Nothing
        Me.txtTNo30.Top = 1.341881!
        Me.txtTNo30.Width = 0.472441!
        '
        'txtTNo31
        '
        Me.txtTNo31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Height = 0.1574803!
        Me.txtTNo31.Left = 5.010417!
        Me.txtTNo31.Name = "txtTNo31"
        Me.txtTNo31.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo31.Text = Nothing
        Me.txtTNo31.Top = 1.341881!
        Me.txtTNo31.Width = 0.472441!
        '
        'txtTNo32
        '
        Me.txtTNo32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Height = 0.1574803!
        Me.txtTNo32.Left = 5.5!
        Me.txtTNo32.Name = "txtTNo32"
        Me.txtTNo32.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo32.Text = Nothing
        Me.txtTNo32.Top = 1.341881!
        Me.txtTNo32.Width = 0.472441!
        '
        'txtTNo33
        '
        Me.txtTNo33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Height = 0.1574803!
        Me.txtTNo33.Left = 5.989583!
        Me.txtTNo33.Name = "txtTNo33"
        Me.txtTNo33.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo33.Text = Nothing
        Me.txtTNo33.Top = 1.341881!
        Me.txtTNo33.Width = 0.472441!
        '
        'txtTNo34
        '
        Me.txtTNo34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Height = 0.1574803!
        Me.txtTNo34.Left = 6.479167!
        Me.txtTNo34.Name = "txtTNo34"
        Me.txtTNo34.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo34.Text = Nothing
        Me.txtTNo34.Top = 1.341881!
        Me.txtTNo34.Width = 0.472441!
        '
        'txtTNo35
        '
        Me.txtTNo35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Height = 0.1574803!
        Me.txtTNo35.Left = 6.96875!
        Me.txtTNo35.Name = "txtTNo35"
        Me.txtTNo35.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo35.Text = Nothing
        Me.txtTNo35.Top = 1.341881!
        Me.txtTNo35.Width = 0.472441!
        '
        'txtTNo36
        '
        Me.txtTNo36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Height = 0.1574803!
        Me.txtTNo36.Left = 7.458333!
        Me.txtTNo36.Name = "txtTNo36"
        Me.txtTNo36.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo36.Text = Nothing
        Me.txtTNo36.Top = 1.341881!
        Me.txtTNo36.Width = 0.472441!
        '
        'txtTNo37
        '
        Me.txtTNo37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Height = 0.1574803!
        Me.txtTNo37.Left = 7.947917!
        Me.txtTNo37.Name = "txtTNo37"
        Me.txtTNo37.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo37.Text = Nothing
        Me.txtTNo37.Top = 1.341881!
        Me.txtTNo37.Width = 0.472441!
        '
        'txtTNo38
        '
        Me.txtTNo38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Height = 0.1574803!
        Me.txtTNo38.Left = 8.4375!
        Me.txtTNo38.Name = "txtTNo38"
        Me.txtTNo38.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo38.Text = Nothing
        Me.txtTNo38.Top = 1.341881!
        Me.txtTNo38.Width = 0.472441!
        '
        'txtTNo39
        '
        Me.txtTNo39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Height = 0.1574803!
        Me.txtTNo39.Left = 8.927083!
        Me.txtTNo39.Name = "txtTNo39"
        Me.txtTNo39.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo39.Text = Nothing
        Me.txtTNo39.Top = 1.341881!
        Me.txtTNo39.Width = 0.472441!
        '
        'Line13
        '
        Me.Line13.Border.BottomColor = System.Drawing.Color.Black
        Me.Line13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.LeftColor = System.Drawing.Color.Black
        Me.Line13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.RightColor = System.Drawing.Color.Black
        Me.Line13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.TopColor = System.Drawing.Color.Black
        Me.Line13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.0!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 1.518751!
        Me.Line13.Width = 10.90158!
        Me.Line13.X1 = 0.0!
        Me.Line13.X2 = 10.90158!
        Me.Line13.Y1 = 1.518751!
        Me.Line13.Y2 = 1.518751!
        '
        'TextBox163
        '
        Me.TextBox163.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox163.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox163.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox163.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox163.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox163.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox163.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox163.Height = 0.1574803!
        Me.TextBox163.Left = 0.0!
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Style = "text-align: center; "
        Me.TextBox163.Text = "No."
        Me.TextBox163.Top = 1.341881!
        Me.TextBox163.Width = 0.472441!
        '
        'txtTNo40
        '
        Me.txtTNo40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Height = 0.1574803!
        Me.txtTNo40.Left = 9.416667!
        Me.txtTNo40.Name = "txtTNo40"
        Me.txtTNo40.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo40.Text = Nothing
        Me.txtTNo40.Top = 1.341881!
        Me.txtTNo40.Width = 0.472441!
        '
        'txtTNo41
        '
        Me.txtTNo41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Height = 0.1574803!
        Me.txtTNo41.Left = 9.90625!
        Me.txtTNo41.Name = "txtTNo41"
        Me.txtTNo41.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo41.Text = Nothing
        Me.txtTNo41.Top = 1.341881!
        Me.txtTNo41.Width = 0.472441!
        '
        'txtTNo42
        '
        Me.txtTNo42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Height = 0.1574803!
        Me.txtTNo42.Left = 10.39583!
        Me.txtTNo42.Name = "txtTNo42"
        Me.txtTNo42.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo42.Text = Nothing
        Me.txtTNo42.Top = 1.341881!
        Me.txtTNo42.Width = 0.472441!
        '
        'txtJyoutaiNo3
        '
        Me.txtJyoutaiNo3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Height = 0.1496063!
        Me.txtJyoutaiNo3.Left = 0.0!
        Me.txtJyoutaiNo3.Name = "txtJyoutaiNo3"
        Me.txtJyoutaiNo3.Style = "text-align: center; white-space: nowrap; "
        Me.txtJyoutaiNo3.Text = "(@)"
        Me.txtJyoutaiNo3.Top = 2.645622!
        Me.txtJyoutaiNo3.Width = 0.472441!
        '
        'txtPosition3
        '
        Me.txtPosition3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.CanGrow = False
        Me.txtPosition3.Height = 0.1496063!
        Me.txtPosition3.Left = 0.6041668!
        Me.txtPosition3.Name = "txtPosition3"
        Me.txtPosition3.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition3.Text = Nothing
        Me.txtPosition3.Top = 2.645622!
        Me.txtPosition3.Width = 10.26378!
        '
        'txtTsa43
        '
        Me.txtTsa43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa43.Height = 0.1496063!
        Me.txtTsa43.Left = 0.6041667!
        Me.txtTsa43.Name = "txtTsa43"
        Me.txtTsa43.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa43.Text = Nothing
        Me.txtTsa43.Top = 2.78919!
        Me.txtTsa43.Width = 0.472441!
        '
        'txtTsa44
        '
        Me.txtTsa44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa44.Height = 0.1496063!
        Me.txtTsa44.Left = 1.09375!
        Me.txtTsa44.Name = "txtTsa44"
        Me.txtTsa44.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa44.Text = Nothing
        Me.txtTsa44.Top = 2.78919!
        Me.txtTsa44.Width = 0.472441!
        '
        'txtTsa45
        '
        Me.txtTsa45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa45.Height = 0.1496063!
        Me.txtTsa45.Left = 1.583333!
        Me.txtTsa45.Name = "txtTsa45"
        Me.txtTsa45.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa45.Text = Nothing
        Me.txtTsa45.Top = 2.78919!
        Me.txtTsa45.Width = 0.472441!
        '
        'txtTsa46
        '
        Me.txtTsa46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa46.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa46.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa46.Height = 0.1496063!
        Me.txtTsa46.Left = 2.072917!
        Me.txtTsa46.Name = "txtTsa46"
        Me.txtTsa46.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa46.Text = Nothing
        Me.txtTsa46.Top = 2.78919!
        Me.txtTsa46.Width = 0.472441!
        '
        'txtTsa47
        '
        Me.txtTsa47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa47.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa47.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa47.Height = 0.1496063!
        Me.txtTsa47.Left = 2.5625!
        Me.txtTsa47.Name = "txtTsa47"
        Me.txtTsa47.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa47.Text = Nothing
        Me.txtTsa47.Top = 2.78919!
        Me.txtTsa47.Width = 0.472441!
        '
        'txtTsa48
        '
        Me.txtTsa48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa48.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa48.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa48.Height = 0.1496063!
        Me.txtTsa48.Left = 3.052083!
        Me.txtTsa48.Name = "txtTsa48"
        Me.txtTsa48.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa48.Text = Nothing
        Me.txtTsa48.Top = 2.78919!
        Me.txtTsa48.Width = 0.472441!
        '
        'txtTsa49
        '
        Me.txtTsa49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa49.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa49.Height = 0.1496063!
        Me.txtTsa49.Left = 3.541667!
        Me.txtTsa49.Name = "txtTsa49"
        Me.txtTsa49.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa49.Text = Nothing
        Me.txtTsa49.Top = 2.78919!
        Me.txtTsa49.Width = 0.472441!
        '
        'txtTsa50
        '
        Me.txtTsa50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa50.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa50.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa50.Height = 0.1496063!
        Me.txtTsa50.Left = 4.03125!
        Me.txtTsa50.Name = "txtTsa50"
        Me.txtTsa50.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa50.Text = Nothing
        Me.txtTsa50.Top = 2.78919!
        Me.txtTsa50.Width = 0.472441!
        '
        'txtTsa51
        '
        Me.txtTsa51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa51.Height = 0.1496063!
        Me.txtTsa51.Left = 4.520833!
        Me.txtTsa51.Name = "txtTsa51"
        Me.txtTsa51.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa51.Text = Nothing
        Me.txtTsa51.Top = 2.78919!
        Me.txtTsa51.Width = 0.472441!
        '
        'txtTsa52
        '
        Me.txtTsa52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa52.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa52.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa52.Height = 0.1496063!
        Me.txtTsa52.Left = 5.010417!
        Me.txtTsa52.Name = "txtTsa52"
    End Sub

End Class
