Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.txtFI46.Left = 2.072917!
        Me.txtFI46.Name = "txtFI46"
        Me.txtFI46.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI46.Text = Nothing
        Me.txtFI46.Top = 3.742177!
        Me.txtFI46.Width = 0.4724409!
        '
        'txtFI47
        '
        Me.txtFI47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI47.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI47.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI47.Height = 0.1496063!
        Me.txtFI47.Left = 2.5625!
        Me.txtFI47.Name = "txtFI47"
        Me.txtFI47.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI47.Text = Nothing
        Me.txtFI47.Top = 3.742177!
        Me.txtFI47.Width = 0.4724409!
        '
        'txtFI48
        '
        Me.txtFI48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI48.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI48.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI48.Height = 0.1496063!
        Me.txtFI48.Left = 3.052083!
        Me.txtFI48.Name = "txtFI48"
        Me.txtFI48.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI48.Text = Nothing
        Me.txtFI48.Top = 3.742177!
        Me.txtFI48.Width = 0.4724409!
        '
        'txtFI49
        '
        Me.txtFI49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI49.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI49.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI49.Height = 0.1496063!
        Me.txtFI49.Left = 3.541667!
        Me.txtFI49.Name = "txtFI49"
        Me.txtFI49.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI49.Text = Nothing
        Me.txtFI49.Top = 3.742177!
        Me.txtFI49.Width = 0.4724409!
        '
        'txtFI50
        '
        Me.txtFI50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI50.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI50.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI50.Height = 0.1496063!
        Me.txtFI50.Left = 4.03125!
        Me.txtFI50.Name = "txtFI50"
        Me.txtFI50.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI50.Text = Nothing
        Me.txtFI50.Top = 3.742177!
        Me.txtFI50.Width = 0.4724409!
        '
        'txtFI51
        '
        Me.txtFI51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI51.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI51.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI51.Height = 0.1496063!
        Me.txtFI51.Left = 4.520833!
        Me.txtFI51.Name = "txtFI51"
        Me.txtFI51.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI51.Text = Nothing
        Me.txtFI51.Top = 3.742177!
        Me.txtFI51.Width = 0.4724409!
        '
        'txtFI52
        '
        Me.txtFI52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI52.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI52.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI52.Height = 0.1496063!
        Me.txtFI52.Left = 5.010417!
        Me.txtFI52.Name = "txtFI52"
        Me.txtFI52.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI52.Text = Nothing
        Me.txtFI52.Top = 3.742177!
        Me.txtFI52.Width = 0.4724409!
        '
        'txtFI53
        '
        Me.txtFI53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI53.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI53.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI53.Height = 0.1496063!
        Me.txtFI53.Left = 5.5!
        Me.txtFI53.Name = "txtFI53"
        Me.txtFI53.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI53.Text = Nothing
        Me.txtFI53.Top = 3.742177!
        Me.txtFI53.Width = 0.4724409!
        '
        'txtFI54
        '
        Me.txtFI54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI54.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI54.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI54.Height = 0.1496063!
        Me.txtFI54.Left = 5.989583!
        Me.txtFI54.Name = "txtFI54"
        Me.txtFI54.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI54.Text = Nothing
        Me.txtFI54.Top = 3.742177!
        Me.txtFI54.Width = 0.4724409!
        '
        'txtFI55
        '
        Me.txtFI55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI55.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI55.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI55.Height = 0.1496063!
        Me.txtFI55.Left = 6.479167!
        Me.txtFI55.Name = "txtFI55"
        Me.txtFI55.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI55.Text = Nothing
        Me.txtFI55.Top = 3.742177!
        Me.txtFI55.Width = 0.4724409!
        '
        'txtFI56
        '
        Me.txtFI56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI56.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI56.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI56.Height = 0.1496063!
        Me.txtFI56.Left = 6.96875!
        Me.txtFI56.Name = "txtFI56"
        Me.txtFI56.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI56.Text = Nothing
        Me.txtFI56.Top = 3.742177!
        Me.txtFI56.Width = 0.4724409!
        '
        'txtFI57
        '
        Me.txtFI57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI57.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI57.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI57.Height = 0.1496063!
        Me.txtFI57.Left = 7.458334!
        Me.txtFI57.Name = "txtFI57"
        Me.txtFI57.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI57.Text = Nothing
        Me.txtFI57.Top = 3.742177!
        Me.txtFI57.Width = 0.4724409!
        '
        'txtFI58
        '
        Me.txtFI58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI58.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI58.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI58.Height = 0.1496063!
        Me.txtFI58.Left = 7.947917!
        Me.txtFI58.Name = "txtFI58"
        Me.txtFI58.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI58.Text = Nothing
        Me.txtFI58.Top = 3.742177!
        Me.txtFI58.Width = 0.4724409!
        '
        'txtFI59
        '
        Me.txtFI59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI59.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI59.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI59.Height = 0.1496063!
        Me.txtFI59.Left = 8.4375!
        Me.txtFI59.Name = "txtFI59"
        Me.txtFI59.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI59.Text = Nothing
        Me.txtFI59.Top = 3.742177!
        Me.txtFI59.Width = 0.4724409!
        '
        'txtFI60
        '
        Me.txtFI60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI60.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI60.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI60.Height = 0.1496063!
        Me.txtFI60.Left = 8.927083!
        Me.txtFI60.Name = "txtFI60"
        Me.txtFI60.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI60.Text = Nothing
        Me.txtFI60.Top = 3.742177!
        Me.txtFI60.Width = 0.4724409!
        '
        'txtFI61
        '
        Me.txtFI61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI61.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI61.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI61.Height = 0.1496063!
        Me.txtFI61.Left = 9.416667!
        Me.txtFI61.Name = "txtFI61"
        Me.txtFI61.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI61.Text = Nothing
        Me.txtFI61.Top = 3.742177!
        Me.txtFI61.Width = 0.4724409!
        '
        'txtFI62
        '
        Me.txtFI62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI62.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI62.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI62.Height = 0.1496063!
        Me.txtFI62.Left = 9.906252!
        Me.txtFI62.Name = "txtFI62"
        Me.txtFI62.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI62.Text = Nothing
        Me.txtFI62.Top = 3.742177!
        Me.txtFI62.Width = 0.4724409!
        '
        'txtFI63
        '
        Me.txtFI63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI63.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI63.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI63.Height = 0.1496063!
        Me.txtFI63.Left = 10.39583!
        Me.txtFI63.Name = "txtFI63"
        Me.txtFI63.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI63.Text = Nothing
        Me.txtFI63.Top = 3.742177!
        Me.txtFI63.Width = 0.4724409!
        '
        'TextBox157
        '
        Me.TextBox157.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox157.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox157.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox157.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox157.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox157.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox157.Height = 0.1496063!
        Me.TextBox157.Left = 0!
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox157.Text = "φ"
        Me.TextBox157.Top = 3.742177!
        Me.TextBox157.Width = 0.4724409!
        '
        'txtTNo43
        '
        Me.txtTNo43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Height = 0.1574803!
        Me.txtTNo43.Left = 0.6041667!
        Me.txtTNo43.Name = "txtTNo43"
        Me.txtTNo43.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo43.Text = Nothing
        Me.txtTNo43.Top = 2.668752!
        Me.txtTNo43.Width = 0.4724409!
        '
        'txtTNo44
        '
        Me.txtTNo44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Height = 0.1574803!
        Me.txtTNo44.Left = 1.09375!
        Me.txtTNo44.Name = "txtTNo44"
        Me.txtTNo44.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo44.Text = Nothing
        Me.txtTNo44.Top = 2.668752!
        Me.txtTNo44.Width = 0.4724409!
        '
        'txtTNo45
        '
        Me.txtTNo45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Height = 0.1574803!
        Me.txtTNo45.Left = 1.583333!
        Me.txtTNo45.Name = "txtTNo45"
        Me.txtTNo45.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo45.Text = Nothing
        Me.txtTNo45.Top = 2.668752!
        Me.txtTNo45.Width = 0.4724409!
        '
        'txtTNo46
        '
        Me.txtTNo46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Height = 0.1574803!
        Me.txtTNo46.Left = 2.072917!
        Me.txtTNo46.Name = "txtTNo46"
        Me.txtTNo46.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo46.Text = Nothing
        Me.txtTNo46.Top = 2.668752!
        Me.txtTNo46.Width = 0.4724409!
        '
        'txtTNo47
        '
        Me.txtTNo47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Height = 0.1574803!
        Me.txtTNo47.Left = 2.5625!
        Me.txtTNo47.Name = "txtTNo47"
        Me.txtTNo47.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo47.Text = Nothing
        Me.txtTNo47.Top = 2.668752!
        Me.txtTNo47.Width = 0.4724409!
        '
        'txtTNo48
        '
        Me.txtTNo48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Height = 0.1574803!
        Me.txtTNo48.Left = 3.052083!
        Me.txtTNo48.Name = "txtTNo48"
        Me.txtTNo48.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo48.Text = Nothing
        Me.txtTNo48.Top = 2.668752!
        Me.txtTNo48.Width = 0.4724409!
        '
        'txtTNo49
        '
        Me.txtTNo49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Height = 0.1574803!
        Me.txtTNo49.Left = 3.541667!
        Me.txtTNo49.Name = "txtTNo49"
        Me.txtTNo49.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo49.Text = Nothing
        Me.txtTNo49.Top = 2.668752!
        Me.txtTNo49.Width = 0.4724409!
        '
        'txtTNo50
        '
        Me.txtTNo50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Height = 0.1574803!
        Me.txtTNo50.Left = 4.03125!
        Me.txtTNo50.Name = "txtTNo50"
        Me.txtTNo50.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo50.Text = Nothing
        Me.txtTNo50.Top = 2.668752!
        Me.txtTNo50.Width = 0.4724409!
        '
        'txtTNo51
        '
        Me.txtTNo51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Height = 0.1574803!
        Me.txtTNo51.Left = 4.520833!
        Me.txtTNo51.Name = "txtTNo51"
        Me.txtTNo51.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo51.Text = Nothing
        Me.txtTNo51.Top = 2.668752!
        Me.txtTNo51.Width = 0.4724409!
        '
        'txtTNo52
        '
        Me.txtTNo52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Height = 0.1574803!
        Me.txtTNo52.Left = 5.010417!
        Me.txtTNo52.Name = "txtTNo52"
        Me.txtTNo52.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo52.Text = Nothing
        Me.txtTNo52.Top = 2.668752!
        Me.txtTNo52.Width = 0.4724409!
        '
        'txtTNo53
        '
        Me.txtTNo53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Height = 0.1574803!
        Me.txtTNo53.Left = 5.5!
        Me.txtTNo53.Name = "txtTNo53"
        Me.txtTNo53.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo53.Text = Nothing
        Me.txtTNo53.Top = 2.668752!
        Me.txtTNo53.Width = 0.4724409!
        '
        'txtTNo54
        '
        Me.txtTNo54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Height = 0.1574803!
        Me.txtTNo54.Left = 5.989583!
        Me.txtTNo54.Name = "txtTNo54"
        Me.txtTNo54.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo54.Text = Nothing
        Me.txtTNo54.Top = 2.668752!
        Me.txtTNo54.Width = 0.4724409!
        '
        'txtTNo55
        '
        Me.txtTNo55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Height = 0.1574803!
        Me.txtTNo55.Left = 6.479167!
        Me.txtTNo55.Name = "txtTNo55"
        Me.txtTNo55.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo55.Text = Nothing
        Me.txtTNo55.Top = 2.668752!
        Me.txtTNo55.Width = 0.4724409!
        '
        'txtTNo56
        '
        Me.txtTNo56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Height = 0.1574803!
        Me.txtTNo56.Left = 6.96875!
        Me.txtTNo56.Name = "txtTNo56"
        Me.txtTNo56.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo56.Text = Nothing
        Me.txtTNo56.Top = 2.668752!
        Me.txtTNo56.Width = 0.4724409!
        '
        'txtTNo57
        '
        Me.txtTNo57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Height = 0.1574803!
        Me.txtTNo57.Left = 7.458333!
        Me.txtTNo57.Name = "txtTNo57"
        Me.txtTNo57.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo57.Text = Nothing
        Me.txtTNo57.Top = 2.668752!
        Me.txtTNo57.Width = 0.4724409!
        '
        'txtTNo58
        '
        Me.txtTNo58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Height = 0.1574803!
        Me.txtTNo58.Left = 7.947917!
        Me.txtTNo58.Name = "txtTNo58"
        Me.txtTNo58.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo58.Text = Nothing
        Me.txtTNo58.Top = 2.668752!
        Me.txtTNo58.Width = 0.4724409!
        '
        'txtTNo59
        '
        Me.txtTNo59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Height = 0.1574803!
        Me.txtTNo59.Left = 8.4375!
        Me.txtTNo59.Name = "txtTNo59"
        Me.txtTNo59.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo59.Text = Nothing
        Me.txtTNo59.Top = 2.668752!
        Me.txtTNo59.Width = 0.4724409!
        '
        'txtTNo60
        '
        Me.txtTNo60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Height = 0.1574803!
        Me.txtTNo60.Left = 8.927083!
        Me.txtTNo60.Name = "txtTNo60"
        Me.txtTNo60.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo60.Text = Nothing
        Me.txtTNo60.Top = 2.668752!
        Me.txtTNo60.Width = 0.4724409!
        '
        'Line17
        '
        Me.Line17.Border.BottomColor = System.Drawing.Color.Black
        Me.Line17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.LeftColor = System.Drawing.Color.Black
        Me.Line17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.RightColor = System.Drawing.Color.Black
        Me.Line17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.TopColor = System.Drawing.Color.Black
        Me.Line17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Height = 0!
        Me.Line17.Left = 0!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 2.845622!
        Me.Line17.Width = 10.90158!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 10.90158!
        Me.Line17.Y1 = 2.845622!
        Me.Line17.Y2 = 2.845622!
        '
        'TextBox177
        '
        Me.TextBox177.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox177.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox177.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox177.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox177.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox177.Height = 0.1574803!
        Me.TextBox177.Left = 0!
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Style = "text-align: center; "
        Me.TextBox177.Text = "No."
        Me.TextBox177.Top = 2.668752!
        Me.TextBox177.Width = 0.4724409!
        '
        'txtTNo61
        '
        Me.txtTNo61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Height = 0.1574803!
        Me.txtTNo61.Left = 9.416667!
        Me.txtTNo61.Name = "txtTNo61"
        Me.txtTNo61.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo61.Text = Nothing
        Me.txtTNo61.Top = 2.668752!
        Me.txtTNo61.Width = 0.4724409!
        '
        'txtTNo62
        '
        Me.txtTNo62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Height = 0.1574803!
        Me.txtTNo62.Left = 9.90625!
        Me.txtTNo62.Name = "txtTNo62"
        Me.txtTNo62.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo62.Text = Nothing
    End Sub
End Class
