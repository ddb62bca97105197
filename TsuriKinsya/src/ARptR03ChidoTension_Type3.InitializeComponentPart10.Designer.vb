Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart10()
        Me.txtTsa52.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa52.Text = Nothing
        Me.txtTsa52.Top = 2.78919!
        Me.txtTsa52.Width = 0.472441!
        '
        'txtTsa53
        '
        Me.txtTsa53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa53.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa53.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa53.Height = 0.1496063!
        Me.txtTsa53.Left = 5.5!
        Me.txtTsa53.Name = "txtTsa53"
        Me.txtTsa53.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa53.Text = Nothing
        Me.txtTsa53.Top = 2.78919!
        Me.txtTsa53.Width = 0.472441!
        '
        'txtTsa54
        '
        Me.txtTsa54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa54.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa54.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa54.Height = 0.1496063!
        Me.txtTsa54.Left = 5.989583!
        Me.txtTsa54.Name = "txtTsa54"
        Me.txtTsa54.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa54.Text = Nothing
        Me.txtTsa54.Top = 2.78919!
        Me.txtTsa54.Width = 0.472441!
        '
        'txtTsa55
        '
        Me.txtTsa55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa55.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa55.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa55.Height = 0.1496063!
        Me.txtTsa55.Left = 6.479167!
        Me.txtTsa55.Name = "txtTsa55"
        Me.txtTsa55.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa55.Text = Nothing
        Me.txtTsa55.Top = 2.78919!
        Me.txtTsa55.Width = 0.472441!
        '
        'txtTsa56
        '
        Me.txtTsa56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa56.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa56.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa56.Height = 0.1496063!
        Me.txtTsa56.Left = 6.96875!
        Me.txtTsa56.Name = "txtTsa56"
        Me.txtTsa56.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa56.Text = Nothing
        Me.txtTsa56.Top = 2.78919!
        Me.txtTsa56.Width = 0.472441!
        '
        'txtTsa57
        '
        Me.txtTsa57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa57.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa57.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa57.Height = 0.1496063!
        Me.txtTsa57.Left = 7.458333!
        Me.txtTsa57.Name = "txtTsa57"
        Me.txtTsa57.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa57.Text = Nothing
        Me.txtTsa57.Top = 2.78919!
        Me.txtTsa57.Width = 0.472441!
        '
        'txtTsa58
        '
        Me.txtTsa58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa58.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa58.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa58.Height = 0.1496063!
        Me.txtTsa58.Left = 7.947917!
        Me.txtTsa58.Name = "txtTsa58"
        Me.txtTsa58.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa58.Text = Nothing
        Me.txtTsa58.Top = 2.78919!
        Me.txtTsa58.Width = 0.472441!
        '
        'txtTsa59
        '
        Me.txtTsa59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa59.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa59.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa59.Height = 0.1496063!
        Me.txtTsa59.Left = 8.4375!
        Me.txtTsa59.Name = "txtTsa59"
        Me.txtTsa59.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa59.Text = Nothing
        Me.txtTsa59.Top = 2.78919!
        Me.txtTsa59.Width = 0.472441!
        '
        'txtTsa60
        '
        Me.txtTsa60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa60.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa60.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa60.Height = 0.1496063!
        Me.txtTsa60.Left = 8.927083!
        Me.txtTsa60.Name = "txtTsa60"
        Me.txtTsa60.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa60.Text = Nothing
        Me.txtTsa60.Top = 2.78919!
        Me.txtTsa60.Width = 0.472441!
        '
        'txtTsa61
        '
        Me.txtTsa61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa61.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa61.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa61.Height = 0.1496063!
        Me.txtTsa61.Left = 9.416667!
        Me.txtTsa61.Name = "txtTsa61"
        Me.txtTsa61.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa61.Text = Nothing
        Me.txtTsa61.Top = 2.78919!
        Me.txtTsa61.Width = 0.472441!
        '
        'txtTsa62
        '
        Me.txtTsa62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa62.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa62.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa62.Height = 0.1496063!
        Me.txtTsa62.Left = 9.90625!
        Me.txtTsa62.Name = "txtTsa62"
        Me.txtTsa62.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa62.Text = Nothing
        Me.txtTsa62.Top = 2.78919!
        Me.txtTsa62.Width = 0.472441!
        '
        'txtTsa63
        '
        Me.txtTsa63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa63.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa63.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa63.Height = 0.1496063!
        Me.txtTsa63.Left = 10.39583!
        Me.txtTsa63.Name = "txtTsa63"
        Me.txtTsa63.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa63.Text = Nothing
        Me.txtTsa63.Top = 2.78919!
        Me.txtTsa63.Width = 0.472441!
        '
        'TextBox31
        '
        Me.TextBox31.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox31.Height = 0.1496063!
        Me.TextBox31.Left = 0!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox31.Text = "Tsa"
        Me.TextBox31.Top = 2.78919!
        Me.TextBox31.Width = 0.472441!
        '
        'txtTsb43
        '
        Me.txtTsb43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb43.Height = 0.1496063!
        Me.txtTsb43.Left = 0.6041667!
        Me.txtTsb43.Name = "txtTsb43"
        Me.txtTsb43.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb43.Text = Nothing
        Me.txtTsb43.Top = 2.940881!
        Me.txtTsb43.Width = 0.472441!
        '
        'txtTsb44
        '
        Me.txtTsb44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb44.Height = 0.1496063!
        Me.txtTsb44.Left = 1.09375!
        Me.txtTsb44.Name = "txtTsb44"
        Me.txtTsb44.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb44.Text = Nothing
        Me.txtTsb44.Top = 2.940881!
        Me.txtTsb44.Width = 0.472441!
        '
        'txtTsb45
        '
        Me.txtTsb45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb45.Height = 0.1496063!
        Me.txtTsb45.Left = 1.583333!
        Me.txtTsb45.Name = "txtTsb45"
        Me.txtTsb45.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb45.Text = Nothing
        Me.txtTsb45.Top = 2.940881!
        Me.txtTsb45.Width = 0.472441!
        '
        'txtTsb46
        '
        Me.txtTsb46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb46.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb46.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb46.Height = 0.1496063!
        Me.txtTsb46.Left = 2.072917!
        Me.txtTsb46.Name = "txtTsb46"
        Me.txtTsb46.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb46.Text = Nothing
        Me.txtTsb46.Top = 2.940881!
        Me.txtTsb46.Width = 0.472441!
        '
        'txtTsb47
        '
        Me.txtTsb47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb47.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb47.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb47.Height = 0.1496063!
        Me.txtTsb47.Left = 2.5625!
        Me.txtTsb47.Name = "txtTsb47"
        Me.txtTsb47.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb47.Text = Nothing
        Me.txtTsb47.Top = 2.940881!
        Me.txtTsb47.Width = 0.472441!
        '
        'txtTsb48
        '
        Me.txtTsb48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb48.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb48.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb48.Height = 0.1496063!
        Me.txtTsb48.Left = 3.052083!
        Me.txtTsb48.Name = "txtTsb48"
        Me.txtTsb48.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb48.Text = Nothing
        Me.txtTsb48.Top = 2.940881!
        Me.txtTsb48.Width = 0.472441!
        '
        'txtTsb49
        '
        Me.txtTsb49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb49.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb49.Height = 0.1496063!
        Me.txtTsb49.Left = 3.541667!
        Me.txtTsb49.Name = "txtTsb49"
        Me.txtTsb49.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb49.Text = Nothing
        Me.txtTsb49.Top = 2.940881!
        Me.txtTsb49.Width = 0.472441!
        '
        'txtTsb50
        '
        Me.txtTsb50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb50.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb50.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb50.Height = 0.1496063!
        Me.txtTsb50.Left = 4.03125!
        Me.txtTsb50.Name = "txtTsb50"
        Me.txtTsb50.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb50.Text = Nothing
        Me.txtTsb50.Top = 2.940881!
        Me.txtTsb50.Width = 0.472441!
        '
        'txtTsb51
        '
        Me.txtTsb51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb51.Height = 0.1496063!
        Me.txtTsb51.Left = 4.520833!
        Me.txtTsb51.Name = "txtTsb51"
        Me.txtTsb51.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb51.Text = Nothing
        Me.txtTsb51.Top = 2.940881!
        Me.txtTsb51.Width = 0.472441!
        '
        'txtTsb52
        '
        Me.txtTsb52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb52.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb52.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb52.Height = 0.1496063!
        Me.txtTsb52.Left = 5.010417!
        Me.txtTsb52.Name = "txtTsb52"
        Me.txtTsb52.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb52.Text = Nothing
        Me.txtTsb52.Top = 2.940881!
        Me.txtTsb52.Width = 0.472441!
        '
        'txtTsb53
        '
        Me.txtTsb53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb53.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb53.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb53.Height = 0.1496063!
        Me.txtTsb53.Left = 5.5!
        Me.txtTsb53.Name = "txtTsb53"
        Me.txtTsb53.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb53.Text = Nothing
        Me.txtTsb53.Top = 2.940881!
        Me.txtTsb53.Width = 0.472441!
        '
        'txtTsb54
        '
        Me.txtTsb54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb54.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb54.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb54.Height = 0.1496063!
        Me.txtTsb54.Left = 5.989583!
        Me.txtTsb54.Name = "txtTsb54"
        Me.txtTsb54.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb54.Text = Nothing
        Me.txtTsb54.Top = 2.940881!
        Me.txtTsb54.Width = 0.472441!
        '
        'txtTsb55
        '
        Me.txtTsb55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb55.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb55.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb55.Height = 0.1496063!
        Me.txtTsb55.Left = 6.479167!
        Me.txtTsb55.Name = "txtTsb55"
        Me.txtTsb55.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb55.Text = Nothing
        Me.txtTsb55.Top = 2.940881!
        Me.txtTsb55.Width = 0.472441!
        '
        'txtTsb56
        '
        Me.txtTsb56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb56.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb56.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb56.Height = 0.1496063!
        Me.txtTsb56.Left = 6.96875!
        Me.txtTsb56.Name = "txtTsb56"
        Me.txtTsb56.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb56.Text = Nothing
        Me.txtTsb56.Top = 2.940881!
        Me.txtTsb56.Width = 0.472441!
        '
        'txtTsb57
        '
        Me.txtTsb57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb57.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb57.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb57.Height = 0.1496063!
        Me.txtTsb57.Left = 7.458333!
        Me.txtTsb57.Name = "txtTsb57"
        Me.txtTsb57.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb57.Text = Nothing
        Me.txtTsb57.Top = 2.940881!
        Me.txtTsb57.Width = 0.472441!
        '
        'txtTsb58
        '
        Me.txtTsb58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb58.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb58.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb58.Height = 0.1496063!
        Me.txtTsb58.Left = 7.947917!
        Me.txtTsb58.Name = "txtTsb58"
        Me.txtTsb58.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb58.Text = Nothing
        Me.txtTsb58.Top = 2.940881!
        Me.txtTsb58.Width = 0.472441!
        '
        'txtTsb59
        '
        Me.txtTsb59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb59.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb59.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb59.Height = 0.1496063!
        Me.txtTsb59.Left = 8.4375!
        Me.txtTsb59.Name = "txtTsb59"
        Me.txtTsb59.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb59.Text = Nothing
        Me.txtTsb59.Top = 2.940881!
        Me.txtTsb59.Width = 0.472441!
        '
        'txtTsb60
        '
        Me.txtTsb60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb60.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb60.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb60.Height = 0.1496063!
        Me.txtTsb60.Left = 8.927083!
        Me.txtTsb60.Name = "txtTsb60"
        Me.txtTsb60.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb60.Text = Nothing
        Me.txtTsb60.Top = 2.940881!
        Me.txtTsb60.Width = 0.472441!
        '
        'txtTsb61
        '
        Me.txtTsb61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb61.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb61.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb61.Height = 0.1496063!
        Me.txtTsb61.Left = 9.416667!
        Me.txtTsb61.Name = "txtTsb61"
        Me.txtTsb61.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb61.Text = Nothing
        Me.txtTsb61.Top = 2.940881!
        Me.txtTsb61.Width = 0.472441!
        '
        'txtTsb62
        '
        Me.txtTsb62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb62.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb62.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb62.Height = 0.1496063!
        Me.txtTsb62.Left = 9.90625!
        Me.txtTsb62.Name = "txtTsb62"
        Me.txtTsb62.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb62.Text = Nothing
        Me.txtTsb62.Top = 2.940881!
        Me.txtTsb62.Width = 0.472441!
        '
        'txtTsb63
        '
        Me.txtTsb63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb63.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb63.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb63.Height = 0.1496063!
        Me.txtTsb63.Left = 10.39583!
        Me.txtTsb63.Name = "txtTsb63"
        Me.txtTsb63.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb63.Text = Nothing
        Me.txtTsb63.Top = 2.940881!
        Me.txtTsb63.Width = 0.472441!
        '
        'TextBox57
        '
        Me.TextBox57.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox57.Height = 0.1496063!
        Me.TextBox57.Left = 0!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox57.Text = "(Tsb)"
        Me.TextBox57.Top = 2.940881!
        Me.TextBox57.Width = 0.472441!
        '
        'txtTo41
        '
        Me.txtTo41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo41.Height = 0.1496063!
        Me.txtTo41.Left = 0.8437502!
        Me.txtTo41.Name = "txtTo41"
        Me.txtTo41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtTo41.Text = Nothing
        Me.txtTo41.Top = 3.088329!
        Me.txtTo41.Width = 0.472441!
        '
        'txtTo42
        '
        Me.txtTo42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo42.Height = 0.1496063!
        Me.txtTo42.Left = 1.333333!
        Me.txtTo42.Name = "txtTo42"
        Me.txtTo42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtTo42.Text = Nothing
        Me.txtTo42.Top = 3.088329!
        Me.txtTo42.Width = 0.472441!
        '
        'txtTo43
        '
        Me.txtTo43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo43.Height = 0.1496063!
        Me.txtTo43.Left = 1.822916!
        Me.txtTo43.Name = "txtTo43"
        Me.txtTo43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtTo43.Text = Nothing
        Me.txtTo43.Top = 3.088329!
        Me.txtTo43.Width = 0.472441!
        '
        'txtTo44
        '
        Me.txtTo44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo44.Height = 0.1496063!
        Me.txtTo44.Left = 2.3125!
        Me.txtTo44.Name = "txtTo44"
        Me.txtTo44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtTo44.Text = Nothing
        Me.txtTo44.Top = 3.088329!
        Me.txtTo44.Width = 0.472441!
        '
        'txtTo45
        '
        Me.txtTo45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None

    End Sub

End Class
