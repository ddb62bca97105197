Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.txtR43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR43.Border.TopColor = System.Drawing.Color.Black
        Me.txtR43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR43.Height = 0.1496063!
        Me.txtR43.Left = 0.6041667!
        Me.txtR43.Name = "txtR43"
        Me.txtR43.Style = "text-align: center; white-space: nowrap; "
        Me.txtR43.Text = Nothing
        Me.txtR43.Top = 3.37382!
        Me.txtR43.Width = 0.472441!
        '
        'txtR44
        '
        Me.txtR44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR44.Border.RightColor = System.Drawing.Color.Black
        Me.txtR44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR44.Border.TopColor = System.Drawing.Color.Black
        Me.txtR44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR44.Height = 0.1496063!
        Me.txtR44.Left = 1.09375!
        Me.txtR44.Name = "txtR44"
        Me.txtR44.Style = "text-align: center; white-space: nowrap; "
        Me.txtR44.Text = Nothing
        Me.txtR44.Top = 3.37382!
        Me.txtR44.Width = 0.472441!
        '
        'txtR45
        '
        Me.txtR45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR45.Border.RightColor = System.Drawing.Color.Black
        Me.txtR45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR45.Border.TopColor = System.Drawing.Color.Black
        Me.txtR45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR45.Height = 0.1496063!
        Me.txtR45.Left = 1.583333!
        Me.txtR45.Name = "txtR45"
        Me.txtR45.Style = "text-align: center; white-space: nowrap; "
        Me.txtR45.Text = Nothing
        Me.txtR45.Top = 3.37382!
        Me.txtR45.Width = 0.472441!
        '
        'txtR46
        '
        Me.txtR46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR46.Border.RightColor = System.Drawing.Color.Black
        Me.txtR46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR46.Border.TopColor = System.Drawing.Color.Black
        Me.txtR46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR46.Height = 0.1496063!
        Me.txtR46.Left = 2.072917!
        Me.txtR46.Name = "txtR46"
        Me.txtR46.Style = "text-align: center; white-space: nowrap; "
        Me.txtR46.Text = Nothing
        Me.txtR46.Top = 3.37382!
        Me.txtR46.Width = 0.472441!
        '
        'txtR47
        '
        Me.txtR47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR47.Border.RightColor = System.Drawing.Color.Black
        Me.txtR47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR47.Border.TopColor = System.Drawing.Color.Black
        Me.txtR47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR47.Height = 0.1496063!
        Me.txtR47.Left = 2.5625!
        Me.txtR47.Name = "txtR47"
        Me.txtR47.Style = "text-align: center; white-space: nowrap; "
        Me.txtR47.Text = Nothing
        Me.txtR47.Top = 3.37382!
        Me.txtR47.Width = 0.472441!
        '
        'txtR48
        '
        Me.txtR48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR48.Border.RightColor = System.Drawing.Color.Black
        Me.txtR48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR48.Border.TopColor = System.Drawing.Color.Black
        Me.txtR48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR48.Height = 0.1496063!
        Me.txtR48.Left = 3.052083!
        Me.txtR48.Name = "txtR48"
        Me.txtR48.Style = "text-align: center; white-space: nowrap; "
        Me.txtR48.Text = Nothing
        Me.txtR48.Top = 3.37382!
        Me.txtR48.Width = 0.472441!
        '
        'txtR49
        '
        Me.txtR49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR49.Border.RightColor = System.Drawing.Color.Black
        Me.txtR49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR49.Border.TopColor = System.Drawing.Color.Black
        Me.txtR49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR49.Height = 0.1496063!
        Me.txtR49.Left = 3.541667!
        Me.txtR49.Name = "txtR49"
        Me.txtR49.Style = "text-align: center; white-space: nowrap; "
        Me.txtR49.Text = Nothing
        Me.txtR49.Top = 3.37382!
        Me.txtR49.Width = 0.472441!
        '
        'txtR50
        '
        Me.txtR50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR50.Border.RightColor = System.Drawing.Color.Black
        Me.txtR50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR50.Border.TopColor = System.Drawing.Color.Black
        Me.txtR50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR50.Height = 0.1496063!
        Me.txtR50.Left = 4.03125!
        Me.txtR50.Name = "txtR50"
        Me.txtR50.Style = "text-align: center; white-space: nowrap; "
        Me.txtR50.Text = Nothing
        Me.txtR50.Top = 3.37382!
        Me.txtR50.Width = 0.472441!
        '
        'txtR51
        '
        Me.txtR51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR51.Border.RightColor = System.Drawing.Color.Black
        Me.txtR51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR51.Border.TopColor = System.Drawing.Color.Black
        Me.txtR51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR51.Height = 0.1496063!
        Me.txtR51.Left = 4.520833!
        Me.txtR51.Name = "txtR51"
        Me.txtR51.Style = "text-align: center; white-space: nowrap; "
        Me.txtR51.Text = Nothing
        Me.txtR51.Top = 3.37382!
        Me.txtR51.Width = 0.472441!
        '
        'txtR52
        '
        Me.txtR52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR52.Border.RightColor = System.Drawing.Color.Black
        Me.txtR52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR52.Border.TopColor = System.Drawing.Color.Black
        Me.txtR52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR52.Height = 0.1496063!
        Me.txtR52.Left = 5.010417!
        Me.txtR52.Name = "txtR52"
        Me.txtR52.Style = "text-align: center; white-space: nowrap; "
        Me.txtR52.Text = Nothing
        Me.txtR52.Top = 3.37382!
        Me.txtR52.Width = 0.472441!
        '
        'txtR53
        '
        Me.txtR53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR53.Border.RightColor = System.Drawing.Color.Black
        Me.txtR53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR53.Border.TopColor = System.Drawing.Color.Black
        Me.txtR53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR53.Height = 0.1496063!
        Me.txtR53.Left = 5.5!
        Me.txtR53.Name = "txtR53"
        Me.txtR53.Style = "text-align: center; white-space: nowrap; "
        Me.txtR53.Text = Nothing
        Me.txtR53.Top = 3.37382!
        Me.txtR53.Width = 0.472441!
        '
        'txtR54
        '
        Me.txtR54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR54.Border.RightColor = System.Drawing.Color.Black
        Me.txtR54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR54.Border.TopColor = System.Drawing.Color.Black
        Me.txtR54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR54.Height = 0.1496063!
        Me.txtR54.Left = 5.989583!
        Me.txtR54.Name = "txtR54"
        Me.txtR54.Style = "text-align: center; white-space: nowrap; "
        Me.txtR54.Text = Nothing
        Me.txtR54.Top = 3.37382!
        Me.txtR54.Width = 0.472441!
        '
        'txtR55
        '
        Me.txtR55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR55.Border.RightColor = System.Drawing.Color.Black
        Me.txtR55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR55.Border.TopColor = System.Drawing.Color.Black
        Me.txtR55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR55.Height = 0.1496063!
        Me.txtR55.Left = 6.479167!
        Me.txtR55.Name = "txtR55"
        Me.txtR55.Style = "text-align: center; white-space: nowrap; "
        Me.txtR55.Text = Nothing
        Me.txtR55.Top = 3.37382!
        Me.txtR55.Width = 0.472441!
        '
        'txtR56
        '
        Me.txtR56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR56.Border.RightColor = System.Drawing.Color.Black
        Me.txtR56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR56.Border.TopColor = System.Drawing.Color.Black
        Me.txtR56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR56.Height = 0.1496063!
        Me.txtR56.Left = 6.96875!
        Me.txtR56.Name = "txtR56"
        Me.txtR56.Style = "text-align: center; white-space: nowrap; "
        Me.txtR56.Text = Nothing
        Me.txtR56.Top = 3.37382!
        Me.txtR56.Width = 0.472441!
        '
        'txtR57
        '
        Me.txtR57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR57.Border.RightColor = System.Drawing.Color.Black
        Me.txtR57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR57.Border.TopColor = System.Drawing.Color.Black
        Me.txtR57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR57.Height = 0.1496063!
        Me.txtR57.Left = 7.458333!
        Me.txtR57.Name = "txtR57"
        Me.txtR57.Style = "text-align: center; white-space: nowrap; "
        Me.txtR57.Text = Nothing
        Me.txtR57.Top = 3.37382!
        Me.txtR57.Width = 0.472441!
        '
        'txtR58
        '
        Me.txtR58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR58.Border.RightColor = System.Drawing.Color.Black
        Me.txtR58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR58.Border.TopColor = System.Drawing.Color.Black
        Me.txtR58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR58.Height = 0.1496063!
        Me.txtR58.Left = 7.947917!
        Me.txtR58.Name = "txtR58"
        Me.txtR58.Style = "text-align: center; white-space: nowrap; "
        Me.txtR58.Text = Nothing
        Me.txtR58.Top = 3.37382!
        Me.txtR58.Width = 0.472441!
        '
        'txtR59
        '
        Me.txtR59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR59.Border.RightColor = System.Drawing.Color.Black
        Me.txtR59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR59.Border.TopColor = System.Drawing.Color.Black
        Me.txtR59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR59.Height = 0.1496063!
        Me.txtR59.Left = 8.4375!
        Me.txtR59.Name = "txtR59"
        Me.txtR59.Style = "text-align: center; white-space: nowrap; "
        Me.txtR59.Text = Nothing
        Me.txtR59.Top = 3.37382!
        Me.txtR59.Width = 0.472441!
        '
        'txtR60
        '
        Me.txtR60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR60.Border.RightColor = System.Drawing.Color.Black
        Me.txtR60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR60.Border.TopColor = System.Drawing.Color.Black
        Me.txtR60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR60.Height = 0.1496063!
        Me.txtR60.Left = 8.927083!
        Me.txtR60.Name = "txtR60"
        Me.txtR60.Style = "text-align: center; white-space: nowrap; "
        Me.txtR60.Text = Nothing
        Me.txtR60.Top = 3.37382!
        Me.txtR60.Width = 0.472441!
        '
        'txtR61
        '
        Me.txtR61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR61.Border.RightColor = System.Drawing.Color.Black
        Me.txtR61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR61.Border.TopColor = System.Drawing.Color.Black
        Me.txtR61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR61.Height = 0.1496063!
        Me.txtR61.Left = 9.416667!
        Me.txtR61.Name = "txtR61"
        Me.txtR61.Style = "text-align: center; white-space: nowrap; "
        Me.txtR61.Text = Nothing
        Me.txtR61.Top = 3.37382!
        Me.txtR61.Width = 0.472441!
        '
        'txtR62
        '
        Me.txtR62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR62.Border.RightColor = System.Drawing.Color.Black
        Me.txtR62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR62.Border.TopColor = System.Drawing.Color.Black
        Me.txtR62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR62.Height = 0.1496063!
        Me.txtR62.Left = 9.90625!
        Me.txtR62.Name = "txtR62"
        Me.txtR62.Style = "text-align: center; white-space: nowrap; "
        Me.txtR62.Text = Nothing
        Me.txtR62.Top = 3.37382!
        Me.txtR62.Width = 0.472441!
        '
        'txtR63
        '
        Me.txtR63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR63.Border.RightColor = System.Drawing.Color.Black
        Me.txtR63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR63.Border.TopColor = System.Drawing.Color.Black
        Me.txtR63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR63.Height = 0.1496063!
        Me.txtR63.Left = 10.39583!
        Me.txtR63.Name = "txtR63"
        Me.txtR63.Style = "text-align: center; white-space: nowrap; "
        Me.txtR63.Text = Nothing
        Me.txtR63.Top = 3.37382!
        Me.txtR63.Width = 0.472441!
        '
        'TextBox125
        '
        Me.TextBox125.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox125.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox125.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox125.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox125.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox125.Height = 0.1496063!
        Me.TextBox125.Left = 0!
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox125.Text = "R"
        Me.TextBox125.Top = 3.37382!
        Me.TextBox125.Width = 0.472441!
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
        Me.txtTNo43.Top = 2.450002!
        Me.txtTNo43.Width = 0.472441!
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
        Me.txtTNo44.Top = 2.450002!
        Me.txtTNo44.Width = 0.472441!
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
        Me.txtTNo45.Top = 2.450002!
        Me.txtTNo45.Width = 0.472441!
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
        Me.txtTNo46.Top = 2.450002!
        Me.txtTNo46.Width = 0.472441!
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
        Me.txtTNo47.Top = 2.450002!
        Me.txtTNo47.Width = 0.472441!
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
        Me.txtTNo48.Top = 2.450002!
        Me.txtTNo48.Width = 0.472441!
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
        Me.txtTNo49.Top = 2.450002!
        Me.txtTNo49.Width = 0.472441!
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
        Me.txtTNo50.Top = 2.450002!
        Me.txtTNo50.Width = 0.472441!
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
        Me.txtTNo51.Top = 2.450002!
        Me.txtTNo51.Width = 0.472441!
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
        Me.txtTNo52.Top = 2.450002!
        Me.txtTNo52.Width = 0.472441!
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
        Me.txtTNo53.Top = 2.450002!
        Me.txtTNo53.Width = 0.472441!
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
        Me.txtTNo54.Top = 2.450002!
        Me.txtTNo54.Width = 0.472441!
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
        Me.txtTNo55.Top = 2.450002!
        Me.txtTNo55.Width = 0.472441!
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
        Me.txtTNo56.Top = 2.450002!
        Me.txtTNo56.Width = 0.472441!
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
        Me.txtTNo57.Top = 2.450002!
        Me.txtTNo57.Width = 0.472441!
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
        Me.txtTNo58.Top = 2.450002!
        Me.txtTNo58.Width = 0.472441!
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
        Me.txtTNo59.Top = 2.450002!
        Me.txtTNo59.Width = 0.472441!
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
        Me.txtTNo60.Top = 2.450002!
        Me.txtTNo60.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Border.BottomColor = System.Drawing.Color.Black
        Me.Line3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black
        Me.Line3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.RightColor = System.Drawing.Color.Black
        Me.Line3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.TopColor = System.Drawing.Color.Black
        Me.Line3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.626872!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 2.626872!
        Me.Line3.Y2 = 2.626872!
        '
        'TextBox146
        '
        Me.TextBox146.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox146.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox146.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox146.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox146.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox146.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox146.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox146.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox146.Height = 0.1574803!
        Me.TextBox146.Left = 0!
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Style = "text-align: center; "
        Me.TextBox146.Text = "No."
        Me.TextBox146.Top = 2.450002!
        Me.TextBox146.Width = 0.472441!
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
        Me.txtTNo61.Top = 2.450002!
        Me.txtTNo61.Width = 0.472441!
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
        Me.txtTNo62.Top = 2.450002!
        Me.txtTNo62.Width = 0.472441!
        '
        'txtTNo63
        '
        Me.txtTNo63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Height = 0.1574803!
        Me.txtTNo63.Left = 10.39583!
        Me.txtTNo63.Name = "txtTNo63"
        Me.txtTNo63.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo63.Text = Nothing
        Me.txtTNo63.Top = 2.450002!
        Me.txtTNo63.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNoAll, Me.txtPageNo, Me.TextBox136})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNoAll
        '
        Me.txtPageNoAll.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.CanGrow = False
        Me.txtPageNoAll.Height = 0.1940104!
        Me.txtPageNoAll.Left = 5.551982!
        Me.txtPageNoAll.Name = "txtPageNoAll"
        Me.txtPageNoAll.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNoAll.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNoAll.Text = "PageNo"
        Me.txtPageNoAll.Top = 0.0279948!
        Me.txtPageNoAll.Width = 1.099702!
        '
        'txtPageNo
        '
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 4.249891!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: right; vertical-align: middle; "
        Me.txtPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0279948!
        Me.txtPageNo.Width = 1.099702!
        '
        'TextBox136
        '
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 5.358522!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0279948!
        Me.TextBox136.Width = 0.1994043!
    End Sub

End Class
