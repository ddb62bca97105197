Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.txtTNoGF12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF12.Height = 0.1574803!
        Me.txtTNoGF12.Left = 5.989583!
        Me.txtTNoGF12.Name = "txtTNoGF12"
        Me.txtTNoGF12.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF12.Text = Nothing
        Me.txtTNoGF12.Top = 0.2418799!
        Me.txtTNoGF12.Width = 0.472441!
        '
        'txtTNoGF13
        '
        Me.txtTNoGF13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF13.Height = 0.1574803!
        Me.txtTNoGF13.Left = 6.479167!
        Me.txtTNoGF13.Name = "txtTNoGF13"
        Me.txtTNoGF13.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF13.Text = Nothing
        Me.txtTNoGF13.Top = 0.2418799!
        Me.txtTNoGF13.Width = 0.472441!
        '
        'txtTNoGF14
        '
        Me.txtTNoGF14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Height = 0.1574803!
        Me.txtTNoGF14.Left = 6.96875!
        Me.txtTNoGF14.Name = "txtTNoGF14"
        Me.txtTNoGF14.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF14.Text = Nothing
        Me.txtTNoGF14.Top = 0.2418799!
        Me.txtTNoGF14.Width = 0.472441!
        '
        'txtTNoGF15
        '
        Me.txtTNoGF15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Height = 0.1574803!
        Me.txtTNoGF15.Left = 7.458333!
        Me.txtTNoGF15.Name = "txtTNoGF15"
        Me.txtTNoGF15.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF15.Text = Nothing
        Me.txtTNoGF15.Top = 0.2418799!
        Me.txtTNoGF15.Width = 0.472441!
        '
        'txtTNoGF16
        '
        Me.txtTNoGF16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Height = 0.1574803!
        Me.txtTNoGF16.Left = 7.947917!
        Me.txtTNoGF16.Name = "txtTNoGF16"
        Me.txtTNoGF16.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF16.Text = Nothing
        Me.txtTNoGF16.Top = 0.2418799!
        Me.txtTNoGF16.Width = 0.472441!
        '
        'txtTNoGF17
        '
        Me.txtTNoGF17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Height = 0.1574803!
        Me.txtTNoGF17.Left = 8.4375!
        Me.txtTNoGF17.Name = "txtTNoGF17"
        Me.txtTNoGF17.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF17.Text = Nothing
        Me.txtTNoGF17.Top = 0.2418799!
        Me.txtTNoGF17.Width = 0.472441!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Height = 0.1574803!
        Me.TextBox20.Left = 0.0!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: center; "
        Me.TextBox20.Text = "No."
        Me.TextBox20.Top = 0.2418799!
        Me.TextBox20.Width = 0.472441!
        '
        'txtTNoGF18
        '
        Me.txtTNoGF18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Height = 0.1574803!
        Me.txtTNoGF18.Left = 8.927083!
        Me.txtTNoGF18.Name = "txtTNoGF18"
        Me.txtTNoGF18.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF18.Text = Nothing
        Me.txtTNoGF18.Top = 0.2418799!
        Me.txtTNoGF18.Width = 0.472441!
        '
        'txtTNoGF19
        '
        Me.txtTNoGF19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Height = 0.1574803!
        Me.txtTNoGF19.Left = 9.416667!
        Me.txtTNoGF19.Name = "txtTNoGF19"
        Me.txtTNoGF19.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF19.Text = Nothing
        Me.txtTNoGF19.Top = 0.2418799!
        Me.txtTNoGF19.Width = 0.472441!
        '
        'txtTNoGF20
        '
        Me.txtTNoGF20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Height = 0.1574803!
        Me.txtTNoGF20.Left = 9.90625!
        Me.txtTNoGF20.Name = "txtTNoGF20"
        Me.txtTNoGF20.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF20.Text = Nothing
        Me.txtTNoGF20.Top = 0.2418799!
        Me.txtTNoGF20.Width = 0.472441!
        '
        'txtTNoGF21
        '
        Me.txtTNoGF21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Height = 0.1574803!
        Me.txtTNoGF21.Left = 10.39583!
        Me.txtTNoGF21.Name = "txtTNoGF21"
        Me.txtTNoGF21.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF21.Text = Nothing
        Me.txtTNoGF21.Top = 0.2418799!
        Me.txtTNoGF21.Width = 0.472441!
        '
        'Line12
        '
        Me.Line12.Border.BottomColor = System.Drawing.Color.Black
        Me.Line12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.LeftColor = System.Drawing.Color.Black
        Me.Line12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.RightColor = System.Drawing.Color.Black
        Me.Line12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.TopColor = System.Drawing.Color.Black
        Me.Line12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.9944889!
        Me.Line12.Width = 10.90158!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 10.90158!
        Me.Line12.Y1 = 0.9944889!
        Me.Line12.Y2 = 0.9944889!
        '
        'Line14
        '
        Me.Line14.Border.BottomColor = System.Drawing.Color.Black
        Me.Line14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.LeftColor = System.Drawing.Color.Black
        Me.Line14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.RightColor = System.Drawing.Color.Black
        Me.Line14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.TopColor = System.Drawing.Color.Black
        Me.Line14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.0!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 1.184548!
        Me.Line14.Width = 10.90158!
        Me.Line14.X1 = 0.0!
        Me.Line14.X2 = 10.90158!
        Me.Line14.Y1 = 1.184548!
        Me.Line14.Y2 = 1.184548!
        '
        'txtDipMax21
        '
        Me.txtDipMax21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax21.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax21.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax21.Height = 0.1496063!
        Me.txtDipMax21.Left = 0.8437502!
        Me.txtDipMax21.Name = "txtDipMax21"
        Me.txtDipMax21.Style = "text-align: center; "
        Me.txtDipMax21.Text = Nothing
        Me.txtDipMax21.Top = 1.017406!
        Me.txtDipMax21.Width = 0.472441!
        '
        'txtDipMax22
        '
        Me.txtDipMax22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax22.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax22.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax22.Height = 0.1496063!
        Me.txtDipMax22.Left = 1.333333!
        Me.txtDipMax22.Name = "txtDipMax22"
        Me.txtDipMax22.Style = "text-align: center; "
        Me.txtDipMax22.Text = Nothing
        Me.txtDipMax22.Top = 1.017406!
        Me.txtDipMax22.Width = 0.472441!
        '
        'txtDipMax23
        '
        Me.txtDipMax23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax23.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax23.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax23.Height = 0.1496063!
        Me.txtDipMax23.Left = 1.822916!
        Me.txtDipMax23.Name = "txtDipMax23"
        Me.txtDipMax23.Style = "text-align: center; "
        Me.txtDipMax23.Text = Nothing
        Me.txtDipMax23.Top = 1.017406!
        Me.txtDipMax23.Width = 0.472441!
        '
        'txtDipMax24
        '
        Me.txtDipMax24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax24.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax24.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax24.Height = 0.1496063!
        Me.txtDipMax24.Left = 2.3125!
        Me.txtDipMax24.Name = "txtDipMax24"
        Me.txtDipMax24.Style = "text-align: center; "
        Me.txtDipMax24.Text = Nothing
        Me.txtDipMax24.Top = 1.017406!
        Me.txtDipMax24.Width = 0.472441!
        '
        'txtDipMax25
        '
        Me.txtDipMax25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax25.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax25.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax25.Height = 0.1496063!
        Me.txtDipMax25.Left = 2.802083!
        Me.txtDipMax25.Name = "txtDipMax25"
        Me.txtDipMax25.Style = "text-align: center; "
        Me.txtDipMax25.Text = Nothing
        Me.txtDipMax25.Top = 1.017406!
        Me.txtDipMax25.Width = 0.472441!
        '
        'txtDipMax26
        '
        Me.txtDipMax26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax26.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax26.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax26.Height = 0.1496063!
        Me.txtDipMax26.Left = 3.291666!
        Me.txtDipMax26.Name = "txtDipMax26"
        Me.txtDipMax26.Style = "text-align: center; "
        Me.txtDipMax26.Text = Nothing
        Me.txtDipMax26.Top = 1.017406!
        Me.txtDipMax26.Width = 0.472441!
        '
        'txtDipMax27
        '
        Me.txtDipMax27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax27.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax27.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax27.Height = 0.1496063!
        Me.txtDipMax27.Left = 3.78125!
        Me.txtDipMax27.Name = "txtDipMax27"
        Me.txtDipMax27.Style = "text-align: center; "
        Me.txtDipMax27.Text = Nothing
        Me.txtDipMax27.Top = 1.017406!
        Me.txtDipMax27.Width = 0.472441!
        '
        'txtDipMax28
        '
        Me.txtDipMax28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax28.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax28.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax28.Height = 0.1496063!
        Me.txtDipMax28.Left = 4.270833!
        Me.txtDipMax28.Name = "txtDipMax28"
        Me.txtDipMax28.Style = "text-align: center; "
        Me.txtDipMax28.Text = Nothing
        Me.txtDipMax28.Top = 1.017406!
        Me.txtDipMax28.Width = 0.472441!
        '
        'txtDipMax29
        '
        Me.txtDipMax29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax29.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax29.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax29.Height = 0.1496063!
        Me.txtDipMax29.Left = 4.760416!
        Me.txtDipMax29.Name = "txtDipMax29"
        Me.txtDipMax29.Style = "text-align: center; "
        Me.txtDipMax29.Text = Nothing
        Me.txtDipMax29.Top = 1.017406!
        Me.txtDipMax29.Width = 0.472441!
        '
        'txtDipMax30
        '
        Me.txtDipMax30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax30.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax30.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax30.Height = 0.1496063!
        Me.txtDipMax30.Left = 5.25!
        Me.txtDipMax30.Name = "txtDipMax30"
        Me.txtDipMax30.Style = "text-align: center; "
        Me.txtDipMax30.Text = Nothing
        Me.txtDipMax30.Top = 1.017406!
        Me.txtDipMax30.Width = 0.472441!
        '
        'txtDipMax31
        '
        Me.txtDipMax31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax31.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax31.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax31.Height = 0.1496063!
        Me.txtDipMax31.Left = 5.739583!
        Me.txtDipMax31.Name = "txtDipMax31"
        Me.txtDipMax31.Style = "text-align: center; "
        Me.txtDipMax31.Text = Nothing
        Me.txtDipMax31.Top = 1.017406!
        Me.txtDipMax31.Width = 0.472441!
        '
        'txtDipMax32
        '
        Me.txtDipMax32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax32.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax32.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax32.Height = 0.1496063!
        Me.txtDipMax32.Left = 6.229167!
        Me.txtDipMax32.Name = "txtDipMax32"
        Me.txtDipMax32.Style = "text-align: center; "
        Me.txtDipMax32.Text = Nothing
        Me.txtDipMax32.Top = 1.017406!
        Me.txtDipMax32.Width = 0.472441!
        '
        'txtDipMax33
        '
        Me.txtDipMax33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax33.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax33.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax33.Height = 0.1496063!
        Me.txtDipMax33.Left = 6.71875!
        Me.txtDipMax33.Name = "txtDipMax33"
        Me.txtDipMax33.Style = "text-align: center; "
        Me.txtDipMax33.Text = Nothing
        Me.txtDipMax33.Top = 1.017406!
        Me.txtDipMax33.Width = 0.472441!
        '
        'txtDipMax34
        '
        Me.txtDipMax34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax34.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax34.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax34.Height = 0.1496063!
        Me.txtDipMax34.Left = 7.208333!
        Me.txtDipMax34.Name = "txtDipMax34"
        Me.txtDipMax34.Style = "text-align: center; "
        Me.txtDipMax34.Text = Nothing
        Me.txtDipMax34.Top = 1.017406!
        Me.txtDipMax34.Width = 0.472441!
        '
        'txtDipMax35
        '
        Me.txtDipMax35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax35.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax35.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax35.Height = 0.1496063!
        Me.txtDipMax35.Left = 7.697917!
        Me.txtDipMax35.Name = "txtDipMax35"
        Me.txtDipMax35.Style = "text-align: center; "
        Me.txtDipMax35.Text = Nothing
        Me.txtDipMax35.Top = 1.017406!
        Me.txtDipMax35.Width = 0.472441!
        '
        'txtDipMax36
        '
        Me.txtDipMax36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax36.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax36.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax36.Height = 0.1496063!
        Me.txtDipMax36.Left = 8.1875!
        Me.txtDipMax36.Name = "txtDipMax36"
        Me.txtDipMax36.Style = "text-align: center; "
        Me.txtDipMax36.Text = Nothing
        Me.txtDipMax36.Top = 1.017406!
        Me.txtDipMax36.Width = 0.472441!
        '
        'txtDipMax37
        '
        Me.txtDipMax37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax37.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax37.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax37.Height = 0.1496063!
        Me.txtDipMax37.Left = 8.677085!
        Me.txtDipMax37.Name = "txtDipMax37"
        Me.txtDipMax37.Style = "text-align: center; "
        Me.txtDipMax37.Text = Nothing
        Me.txtDipMax37.Top = 1.017406!
        Me.txtDipMax37.Width = 0.472441!
        '
        'txtDipMax38
        '
        Me.txtDipMax38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax38.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax38.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax38.Height = 0.1496063!
        Me.txtDipMax38.Left = 9.166668!
        Me.txtDipMax38.Name = "txtDipMax38"
        Me.txtDipMax38.Style = "text-align: center; "
        Me.txtDipMax38.Text = Nothing
        Me.txtDipMax38.Top = 1.017406!
        Me.txtDipMax38.Width = 0.472441!
        '
        'txtDipMax39
        '
        Me.txtDipMax39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax39.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax39.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax39.Height = 0.1496063!
        Me.txtDipMax39.Left = 9.656251!
        Me.txtDipMax39.Name = "txtDipMax39"
        Me.txtDipMax39.Style = "text-align: center; "
        Me.txtDipMax39.Text = Nothing
        Me.txtDipMax39.Top = 1.017406!
        Me.txtDipMax39.Width = 0.472441!
        '
        'txtDipMax40
        '
        Me.txtDipMax40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax40.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax40.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax40.Height = 0.1496063!
        Me.txtDipMax40.Left = 10.14583!
        Me.txtDipMax40.Name = "txtDipMax40"
        Me.txtDipMax40.Style = "text-align: center; "
        Me.txtDipMax40.Text = Nothing
        Me.txtDipMax40.Top = 1.017406!
        Me.txtDipMax40.Width = 0.472441!
        '
        'TextBox186
        '
        Me.TextBox186.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox186.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox186.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox186.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox186.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox186.Height = 0.1496063!
        Me.TextBox186.Left = 0.0!
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox186.Text = "DIP(max)"
        Me.TextBox186.Top = 1.017406!
        Me.TextBox186.Width = 0.6391076!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.0!
        Me.Line15.LineWeight = 3.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 1.374608!
        Me.Line15.Width = 10.90158!
        Me.Line15.X1 = 0.0!
        Me.Line15.X2 = 10.90158!
        Me.Line15.Y1 = 1.374608!
        Me.Line15.Y2 = 1.374608!
        '
        'txtLmax21
        '
        Me.txtLmax21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax21.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax21.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax21.Height = 0.1496063!
        Me.txtLmax21.Left = 0.8437502!
        Me.txtLmax21.Name = "txtLmax21"
        Me.txtLmax21.Style = "text-align: center; "
        Me.txtLmax21.Text = Nothing
        Me.txtLmax21.Top = 1.207465!
        Me.txtLmax21.Width = 0.472441!
        '
        'txtLmax22
        '
        Me.txtLmax22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax22.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax22.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax22.Height = 0.1496063!
        Me.txtLmax22.Left = 1.333333!
        Me.txtLmax22.Name = "txtLmax22"
        Me.txtLmax22.Style = "text-align: center; "
        Me.txtLmax22.Text = Nothing
        Me.txtLmax22.Top = 1.207465!
        Me.txtLmax22.Width = 0.472441!
        '
        'txtLmax23
        '
        Me.txtLmax23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax23.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax23.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax23.Height = 0.1496063!
        Me.txtLmax23.Left = 1.822916!
        Me.txtLmax23.Name = "txtLmax23"
        Me.txtLmax23.Style = "text-align: center; "
        Me.txtLmax23.Text = Nothing
        Me.txtLmax23.Top = 1.207465!
        Me.txtLmax23.Width = 0.472441!
        '
        'txtLmax24
        '
        Me.txtLmax24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax24.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax24.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax24.Height = 0.1496063!
        Me.txtLmax24.Left = 2.3125!
        Me.txtLmax24.Name = "txtLmax24"
        Me.txtLmax24.Style = "text-align: center; "
        Me.txtLmax24.Text = Nothing
        Me.txtLmax24.Top = 1.207465!
        Me.txtLmax24.Width = 0.472441!
        '
        'txtLmax25
        '
        Me.txtLmax25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax25.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax25.Border.TopColor = System.Drawing.Color.Black
    End Sub
    
End Class
