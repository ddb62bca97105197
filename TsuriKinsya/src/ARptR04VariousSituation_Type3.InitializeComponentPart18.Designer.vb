Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.txtVMax27.Width = 0.472441!
        '
        'txtVMax28
        '
        Me.txtVMax28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax28.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax28.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax28.Height = 0.1496063!
        Me.txtVMax28.Left = 3.541667!
        Me.txtVMax28.Name = "txtVMax28"
        Me.txtVMax28.Style = "text-align: center; "
        Me.txtVMax28.Text = Nothing
        Me.txtVMax28.Top = 1.212673!
        Me.txtVMax28.Width = 0.472441!
        '
        'txtVMax29
        '
        Me.txtVMax29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax29.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax29.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax29.Height = 0.1496063!
        Me.txtVMax29.Left = 4.03125!
        Me.txtVMax29.Name = "txtVMax29"
        Me.txtVMax29.Style = "text-align: center; "
        Me.txtVMax29.Text = Nothing
        Me.txtVMax29.Top = 1.212673!
        Me.txtVMax29.Width = 0.472441!
        '
        'txtVMax30
        '
        Me.txtVMax30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax30.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax30.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax30.Height = 0.1496063!
        Me.txtVMax30.Left = 4.520833!
        Me.txtVMax30.Name = "txtVMax30"
        Me.txtVMax30.Style = "text-align: center; "
        Me.txtVMax30.Text = Nothing
        Me.txtVMax30.Top = 1.212673!
        Me.txtVMax30.Width = 0.472441!
        '
        'txtVMax31
        '
        Me.txtVMax31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax31.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax31.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax31.Height = 0.1496063!
        Me.txtVMax31.Left = 5.010417!
        Me.txtVMax31.Name = "txtVMax31"
        Me.txtVMax31.Style = "text-align: center; "
        Me.txtVMax31.Text = Nothing
        Me.txtVMax31.Top = 1.212673!
        Me.txtVMax31.Width = 0.472441!
        '
        'txtVMax32
        '
        Me.txtVMax32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax32.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax32.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax32.Height = 0.1496063!
        Me.txtVMax32.Left = 5.5!
        Me.txtVMax32.Name = "txtVMax32"
        Me.txtVMax32.Style = "text-align: center; "
        Me.txtVMax32.Text = Nothing
        Me.txtVMax32.Top = 1.212673!
        Me.txtVMax32.Width = 0.472441!
        '
        'txtVMax33
        '
        Me.txtVMax33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax33.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax33.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax33.Height = 0.1496063!
        Me.txtVMax33.Left = 5.989583!
        Me.txtVMax33.Name = "txtVMax33"
        Me.txtVMax33.Style = "text-align: center; "
        Me.txtVMax33.Text = Nothing
        Me.txtVMax33.Top = 1.212673!
        Me.txtVMax33.Width = 0.472441!
        '
        'txtVMax34
        '
        Me.txtVMax34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax34.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax34.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax34.Height = 0.1496063!
        Me.txtVMax34.Left = 6.479167!
        Me.txtVMax34.Name = "txtVMax34"
        Me.txtVMax34.Style = "text-align: center; "
        Me.txtVMax34.Text = Nothing
        Me.txtVMax34.Top = 1.212673!
        Me.txtVMax34.Width = 0.472441!
        '
        'txtVMax35
        '
        Me.txtVMax35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax35.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax35.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax35.Height = 0.1496063!
        Me.txtVMax35.Left = 6.96875!
        Me.txtVMax35.Name = "txtVMax35"
        Me.txtVMax35.Style = "text-align: center; "
        Me.txtVMax35.Text = Nothing
        Me.txtVMax35.Top = 1.212673!
        Me.txtVMax35.Width = 0.472441!
        '
        'txtVMax36
        '
        Me.txtVMax36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax36.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax36.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax36.Height = 0.1496063!
        Me.txtVMax36.Left = 7.458333!
        Me.txtVMax36.Name = "txtVMax36"
        Me.txtVMax36.Style = "text-align: center; "
        Me.txtVMax36.Text = Nothing
        Me.txtVMax36.Top = 1.212673!
        Me.txtVMax36.Width = 0.472441!
        '
        'txtVMax37
        '
        Me.txtVMax37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax37.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax37.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax37.Height = 0.1496063!
        Me.txtVMax37.Left = 7.947917!
        Me.txtVMax37.Name = "txtVMax37"
        Me.txtVMax37.Style = "text-align: center; "
        Me.txtVMax37.Text = Nothing
        Me.txtVMax37.Top = 1.212673!
        Me.txtVMax37.Width = 0.472441!
        '
        'txtVMax38
        '
        Me.txtVMax38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax38.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax38.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax38.Height = 0.1496063!
        Me.txtVMax38.Left = 8.4375!
        Me.txtVMax38.Name = "txtVMax38"
        Me.txtVMax38.Style = "text-align: center; "
        Me.txtVMax38.Text = Nothing
        Me.txtVMax38.Top = 1.212673!
        Me.txtVMax38.Width = 0.472441!
        '
        'txtVMax39
        '
        Me.txtVMax39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax39.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax39.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax39.Height = 0.1496063!
        Me.txtVMax39.Left = 8.927083!
        Me.txtVMax39.Name = "txtVMax39"
        Me.txtVMax39.Style = "text-align: center; "
        Me.txtVMax39.Text = Nothing
        Me.txtVMax39.Top = 1.212673!
        Me.txtVMax39.Width = 0.472441!
        '
        'txtVMax40
        '
        Me.txtVMax40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax40.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax40.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax40.Height = 0.1496063!
        Me.txtVMax40.Left = 9.416667!
        Me.txtVMax40.Name = "txtVMax40"
        Me.txtVMax40.Style = "text-align: center; "
        Me.txtVMax40.Text = Nothing
        Me.txtVMax40.Top = 1.212673!
        Me.txtVMax40.Width = 0.472441!
        '
        'txtVMax41
        '
        Me.txtVMax41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax41.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax41.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax41.Height = 0.1496063!
        Me.txtVMax41.Left = 9.90625!
        Me.txtVMax41.Name = "txtVMax41"
        Me.txtVMax41.Style = "text-align: center; "
        Me.txtVMax41.Text = Nothing
        Me.txtVMax41.Top = 1.212673!
        Me.txtVMax41.Width = 0.472441!
        '
        'TextBox28
        '
        Me.TextBox28.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox28.Height = 0.1574803!
        Me.TextBox28.Left = 0!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox28.Text = " V(max)"
        Me.TextBox28.Top = 1.212673!
        Me.TextBox28.Width = 0.472441!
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
        Me.Line14.Height = 0!
        Me.Line14.Left = 0!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 1.569875!
        Me.Line14.Width = 10.90158!
        Me.Line14.X1 = 0!
        Me.Line14.X2 = 10.90158!
        Me.Line14.Y1 = 1.569875!
        Me.Line14.Y2 = 1.569875!
        '
        'txtPMax22
        '
        Me.txtPMax22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax22.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax22.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax22.Height = 0.1496063!
        Me.txtPMax22.Left = 0.6041667!
        Me.txtPMax22.Name = "txtPMax22"
        Me.txtPMax22.Style = "text-align: center; "
        Me.txtPMax22.Text = Nothing
        Me.txtPMax22.Top = 1.402732!
        Me.txtPMax22.Width = 0.472441!
        '
        'txtPMax23
        '
        Me.txtPMax23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax23.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax23.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax23.Height = 0.1496063!
        Me.txtPMax23.Left = 1.09375!
        Me.txtPMax23.Name = "txtPMax23"
        Me.txtPMax23.Style = "text-align: center; "
        Me.txtPMax23.Text = Nothing
        Me.txtPMax23.Top = 1.402732!
        Me.txtPMax23.Width = 0.472441!
        '
        'txtPMax24
        '
        Me.txtPMax24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax24.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax24.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax24.Height = 0.1496063!
        Me.txtPMax24.Left = 1.583333!
        Me.txtPMax24.Name = "txtPMax24"
        Me.txtPMax24.Style = "text-align: center; "
        Me.txtPMax24.Text = Nothing
        Me.txtPMax24.Top = 1.402732!
        Me.txtPMax24.Width = 0.472441!
        '
        'txtPMax25
        '
        Me.txtPMax25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax25.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax25.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax25.Height = 0.1496063!
        Me.txtPMax25.Left = 2.072917!
        Me.txtPMax25.Name = "txtPMax25"
        Me.txtPMax25.Style = "text-align: center; "
        Me.txtPMax25.Text = Nothing
        Me.txtPMax25.Top = 1.402732!
        Me.txtPMax25.Width = 0.472441!
        '
        'txtPMax26
        '
        Me.txtPMax26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax26.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax26.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax26.Height = 0.1496063!
        Me.txtPMax26.Left = 2.5625!
        Me.txtPMax26.Name = "txtPMax26"
        Me.txtPMax26.Style = "text-align: center; "
        Me.txtPMax26.Text = Nothing
        Me.txtPMax26.Top = 1.402732!
        Me.txtPMax26.Width = 0.472441!
        '
        'txtPMax27
        '
        Me.txtPMax27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax27.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax27.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax27.Height = 0.1496063!
        Me.txtPMax27.Left = 3.052083!
        Me.txtPMax27.Name = "txtPMax27"
        Me.txtPMax27.Style = "text-align: center; "
        Me.txtPMax27.Text = Nothing
        Me.txtPMax27.Top = 1.402732!
        Me.txtPMax27.Width = 0.472441!
        '
        'txtPMax28
        '
        Me.txtPMax28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax28.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax28.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax28.Height = 0.1496063!
        Me.txtPMax28.Left = 3.541667!
        Me.txtPMax28.Name = "txtPMax28"
        Me.txtPMax28.Style = "text-align: center; "
        Me.txtPMax28.Text = Nothing
        Me.txtPMax28.Top = 1.402732!
        Me.txtPMax28.Width = 0.472441!
        '
        'txtPMax29
        '
        Me.txtPMax29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax29.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax29.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax29.Height = 0.1496063!
        Me.txtPMax29.Left = 4.03125!
        Me.txtPMax29.Name = "txtPMax29"
        Me.txtPMax29.Style = "text-align: center; "
        Me.txtPMax29.Text = Nothing
        Me.txtPMax29.Top = 1.402732!
        Me.txtPMax29.Width = 0.472441!
        '
        'txtPMax30
        '
        Me.txtPMax30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax30.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax30.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax30.Height = 0.1496063!
        Me.txtPMax30.Left = 4.520833!
        Me.txtPMax30.Name = "txtPMax30"
        Me.txtPMax30.Style = "text-align: center; "
        Me.txtPMax30.Text = Nothing
        Me.txtPMax30.Top = 1.402732!
        Me.txtPMax30.Width = 0.472441!
        '
        'txtPMax31
        '
        Me.txtPMax31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax31.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax31.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax31.Height = 0.1496063!
        Me.txtPMax31.Left = 5.010417!
        Me.txtPMax31.Name = "txtPMax31"
        Me.txtPMax31.Style = "text-align: center; "
        Me.txtPMax31.Text = Nothing
        Me.txtPMax31.Top = 1.402732!
        Me.txtPMax31.Width = 0.472441!
        '
        'txtPMax32
        '
        Me.txtPMax32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax32.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax32.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax32.Height = 0.1496063!
        Me.txtPMax32.Left = 5.5!
        Me.txtPMax32.Name = "txtPMax32"
        Me.txtPMax32.Style = "text-align: center; "
        Me.txtPMax32.Text = Nothing
        Me.txtPMax32.Top = 1.402732!
        Me.txtPMax32.Width = 0.472441!
        '
        'txtPMax33
        '
        Me.txtPMax33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax33.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax33.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax33.Height = 0.1496063!
        Me.txtPMax33.Left = 5.989583!
        Me.txtPMax33.Name = "txtPMax33"
        Me.txtPMax33.Style = "text-align: center; "
        Me.txtPMax33.Text = Nothing
        Me.txtPMax33.Top = 1.402732!
        Me.txtPMax33.Width = 0.472441!
        '
        'txtPMax34
        '
        Me.txtPMax34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax34.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax34.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax34.Height = 0.1496063!
        Me.txtPMax34.Left = 6.479167!
        Me.txtPMax34.Name = "txtPMax34"
        Me.txtPMax34.Style = "text-align: center; "
        Me.txtPMax34.Text = Nothing
        Me.txtPMax34.Top = 1.402732!
        Me.txtPMax34.Width = 0.472441!
        '
        'txtPMax35
        '
        Me.txtPMax35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax35.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax35.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax35.Height = 0.1496063!
        Me.txtPMax35.Left = 6.96875!
        Me.txtPMax35.Name = "txtPMax35"
        Me.txtPMax35.Style = "text-align: center; "
        Me.txtPMax35.Text = Nothing
        Me.txtPMax35.Top = 1.402732!
        Me.txtPMax35.Width = 0.472441!
        '
        'txtPMax36
        '
        Me.txtPMax36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax36.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax36.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax36.Height = 0.1496063!
        Me.txtPMax36.Left = 7.458333!
        Me.txtPMax36.Name = "txtPMax36"
        Me.txtPMax36.Style = "text-align: center; "
        Me.txtPMax36.Text = Nothing
        Me.txtPMax36.Top = 1.402732!
        Me.txtPMax36.Width = 0.472441!
        '
        'txtPMax37
        '
        Me.txtPMax37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax37.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax37.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax37.Height = 0.1496063!
        Me.txtPMax37.Left = 7.947917!
        Me.txtPMax37.Name = "txtPMax37"
        Me.txtPMax37.Style = "text-align: center; "
        Me.txtPMax37.Text = Nothing
        Me.txtPMax37.Top = 1.402732!
        Me.txtPMax37.Width = 0.472441!
        '
        'txtPMax38
        '
        Me.txtPMax38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax38.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax38.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax38.Height = 0.1496063!
        Me.txtPMax38.Left = 8.4375!
        Me.txtPMax38.Name = "txtPMax38"
        Me.txtPMax38.Style = "text-align: center; "
        Me.txtPMax38.Text = Nothing
        Me.txtPMax38.Top = 1.402732!
        Me.txtPMax38.Width = 0.472441!
        '
        'txtPMax39
        '
        Me.txtPMax39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax39.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax39.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax39.Height = 0.1496063!
        Me.txtPMax39.Left = 8.927083!
        Me.txtPMax39.Name = "txtPMax39"
        Me.txtPMax39.Style = "text-align: center; "
        Me.txtPMax39.Text = Nothing
        Me.txtPMax39.Top = 1.402732!
        Me.txtPMax39.Width = 0.472441!
        '
        'txtPMax40
        '
        Me.txtPMax40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax40.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax40.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax40.Height = 0.1496063!
        Me.txtPMax40.Left = 9.416667!
        Me.txtPMax40.Name = "txtPMax40"
        Me.txtPMax40.Style = "text-align: center; "
        Me.txtPMax40.Text = Nothing
        Me.txtPMax40.Top = 1.402732!
        Me.txtPMax40.Width = 0.472441!
        '
        'txtPMax41
        '
        Me.txtPMax41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax41.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax41.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax41.Height = 0.1496063!
        Me.txtPMax41.Left = 9.90625!
        Me.txtPMax41.Name = "txtPMax41"
        Me.txtPMax41.Style = "text-align: center; "
        Me.txtPMax41.Text = Nothing
        Me.txtPMax41.Top = 1.402732!
        Me.txtPMax41.Width = 0.472441!
        '
        'TextBox54
        '
        Me.TextBox54.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox54.Height = 0.1574803!
        Me.TextBox54.Left = 0!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox54.Text = " P(max)"
        Me.TextBox54.Top = 1.402732!
        Me.TextBox54.Width = 0.472441!
        '
        'txtTNoGF22
        '
        Me.txtTNoGF22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF22.Height = 0.1574803!
        Me.txtTNoGF22.Left = 0.6041667!
        Me.txtTNoGF22.Name = "txtTNoGF22"
        Me.txtTNoGF22.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF22.Text = Nothing
        Me.txtTNoGF22.Top = 1.01497!
        Me.txtTNoGF22.Width = 0.472441!
        '
        'txtTNoGF23
        '
        Me.txtTNoGF23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF23.Height = 0.1574803!
        Me.txtTNoGF23.Left = 1.09375!
        Me.txtTNoGF23.Name = "txtTNoGF23"
        Me.txtTNoGF23.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF23.Text = Nothing
        Me.txtTNoGF23.Top = 1.01497!
        Me.txtTNoGF23.Width = 0.472441!
        '
        'txtTNoGF24
        '
        Me.txtTNoGF24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF24.Height = 0.1574803!
        Me.txtTNoGF24.Left = 1.583333!
        Me.txtTNoGF24.Name = "txtTNoGF24"
        Me.txtTNoGF24.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF24.Text = Nothing
        Me.txtTNoGF24.Top = 1.01497!
    End Sub

End Class
