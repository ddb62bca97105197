Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtSib30
        '
        Me.txtSib30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib30.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib30.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib30.Height = 0.1496063!
        Me.txtSib30.Left = 4.520833!
        Me.txtSib30.Name = "txtSib30"
        Me.txtSib30.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib30.Text = Nothing
        Me.txtSib30.Top = 1.905676!
        Me.txtSib30.Width = 0.472441!
        '
        'txtSib31
        '
        Me.txtSib31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib31.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib31.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib31.Height = 0.1496063!
        Me.txtSib31.Left = 5.010417!
        Me.txtSib31.Name = "txtSib31"
        Me.txtSib31.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib31.Text = Nothing
        Me.txtSib31.Top = 1.905676!
        Me.txtSib31.Width = 0.472441!
        '
        'txtSib32
        '
        Me.txtSib32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib32.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib32.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib32.Height = 0.1496063!
        Me.txtSib32.Left = 5.5!
        Me.txtSib32.Name = "txtSib32"
        Me.txtSib32.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib32.Text = Nothing
        Me.txtSib32.Top = 1.905676!
        Me.txtSib32.Width = 0.472441!
        '
        'txtSib33
        '
        Me.txtSib33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib33.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib33.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib33.Height = 0.1496063!
        Me.txtSib33.Left = 5.989583!
        Me.txtSib33.Name = "txtSib33"
        Me.txtSib33.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib33.Text = Nothing
        Me.txtSib33.Top = 1.905676!
        Me.txtSib33.Width = 0.472441!
        '
        'txtSib34
        '
        Me.txtSib34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib34.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib34.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib34.Height = 0.1496063!
        Me.txtSib34.Left = 6.479167!
        Me.txtSib34.Name = "txtSib34"
        Me.txtSib34.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib34.Text = Nothing
        Me.txtSib34.Top = 1.905676!
        Me.txtSib34.Width = 0.472441!
        '
        'txtSib35
        '
        Me.txtSib35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib35.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib35.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib35.Height = 0.1496063!
        Me.txtSib35.Left = 6.96875!
        Me.txtSib35.Name = "txtSib35"
        Me.txtSib35.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib35.Text = Nothing
        Me.txtSib35.Top = 1.905676!
        Me.txtSib35.Width = 0.472441!
        '
        'txtSib36
        '
        Me.txtSib36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib36.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib36.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib36.Height = 0.1496063!
        Me.txtSib36.Left = 7.458333!
        Me.txtSib36.Name = "txtSib36"
        Me.txtSib36.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib36.Text = Nothing
        Me.txtSib36.Top = 1.905676!
        Me.txtSib36.Width = 0.472441!
        '
        'txtSib37
        '
        Me.txtSib37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib37.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib37.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib37.Height = 0.1496063!
        Me.txtSib37.Left = 7.947917!
        Me.txtSib37.Name = "txtSib37"
        Me.txtSib37.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib37.Text = Nothing
        Me.txtSib37.Top = 1.905676!
        Me.txtSib37.Width = 0.472441!
        '
        'txtSib38
        '
        Me.txtSib38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib38.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib38.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib38.Height = 0.1496063!
        Me.txtSib38.Left = 8.4375!
        Me.txtSib38.Name = "txtSib38"
        Me.txtSib38.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib38.Text = Nothing
        Me.txtSib38.Top = 1.905676!
        Me.txtSib38.Width = 0.472441!
        '
        'txtSib39
        '
        Me.txtSib39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib39.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib39.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib39.Height = 0.1496063!
        Me.txtSib39.Left = 8.927083!
        Me.txtSib39.Name = "txtSib39"
        Me.txtSib39.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib39.Text = Nothing
        Me.txtSib39.Top = 1.905676!
        Me.txtSib39.Width = 0.472441!
        '
        'txtSib40
        '
        Me.txtSib40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib40.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib40.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib40.Height = 0.1496063!
        Me.txtSib40.Left = 9.416667!
        Me.txtSib40.Name = "txtSib40"
        Me.txtSib40.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib40.Text = Nothing
        Me.txtSib40.Top = 1.905676!
        Me.txtSib40.Width = 0.472441!
        '
        'txtSib41
        '
        Me.txtSib41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib41.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib41.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib41.Height = 0.1496063!
        Me.txtSib41.Left = 9.90625!
        Me.txtSib41.Name = "txtSib41"
        Me.txtSib41.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib41.Text = Nothing
        Me.txtSib41.Top = 1.905676!
        Me.txtSib41.Width = 0.472441!
        '
        'txtSib42
        '
        Me.txtSib42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib42.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib42.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib42.Height = 0.1496063!
        Me.txtSib42.Left = 10.39583!
        Me.txtSib42.Name = "txtSib42"
        Me.txtSib42.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib42.Text = Nothing
        Me.txtSib42.Top = 1.905676!
        Me.txtSib42.Width = 0.472441!
        '
        'TextBox56
        '
        Me.TextBox56.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox56.Height = 0.1496063!
        Me.TextBox56.Left = 0.0!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox56.Text = "(θb)"
        Me.TextBox56.Top = 1.905676!
        Me.TextBox56.Width = 0.472441!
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
        Me.TextBox57.Left = 0.0!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.TextBox57.Text = "V"
        Me.TextBox57.Top = 2.053125!
        Me.TextBox57.Width = 0.472441!
        '
        'TextBox58
        '
        Me.TextBox58.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox58.Height = 0.1496063!
        Me.TextBox58.Left = 0.0!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.TextBox58.Text = "H"
        Me.TextBox58.Top = 2.196482!
        Me.TextBox58.Width = 0.472441!
        '
        'Line10
        '
        Me.Line10.Border.BottomColor = System.Drawing.Color.Black
        Me.Line10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.LeftColor = System.Drawing.Color.Black
        Me.Line10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.RightColor = System.Drawing.Color.Black
        Me.Line10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.TopColor = System.Drawing.Color.Black
        Me.Line10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.0!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 2.645835!
        Me.Line10.Width = 10.90158!
        Me.Line10.X1 = 0.0!
        Me.Line10.X2 = 10.90158!
        Me.Line10.Y1 = 2.645835!
        Me.Line10.Y2 = 2.645835!
        '
        'txtP22
        '
        Me.txtP22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP22.Border.RightColor = System.Drawing.Color.Black
        Me.txtP22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP22.Border.TopColor = System.Drawing.Color.Black
        Me.txtP22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP22.Height = 0.1496063!
        Me.txtP22.Left = 0.6041667!
        Me.txtP22.Name = "txtP22"
        Me.txtP22.Style = "text-align: center; white-space: nowrap; "
        Me.txtP22.Text = Nothing
        Me.txtP22.Top = 2.338616!
        Me.txtP22.Width = 0.472441!
        '
        'txtP23
        '
        Me.txtP23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP23.Border.RightColor = System.Drawing.Color.Black
        Me.txtP23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP23.Border.TopColor = System.Drawing.Color.Black
        Me.txtP23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP23.Height = 0.1496063!
        Me.txtP23.Left = 1.09375!
        Me.txtP23.Name = "txtP23"
        Me.txtP23.Style = "text-align: center; white-space: nowrap; "
        Me.txtP23.Text = Nothing
        Me.txtP23.Top = 2.338616!
        Me.txtP23.Width = 0.472441!
        '
        'txtP24
        '
        Me.txtP24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP24.Border.RightColor = System.Drawing.Color.Black
        Me.txtP24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP24.Border.TopColor = System.Drawing.Color.Black
        Me.txtP24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP24.Height = 0.1496063!
        Me.txtP24.Left = 1.583333!
        Me.txtP24.Name = "txtP24"
        Me.txtP24.Style = "text-align: center; white-space: nowrap; "
        Me.txtP24.Text = Nothing
        Me.txtP24.Top = 2.338616!
        Me.txtP24.Width = 0.472441!
        '
        'txtP25
        '
        Me.txtP25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP25.Border.RightColor = System.Drawing.Color.Black
        Me.txtP25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP25.Border.TopColor = System.Drawing.Color.Black
        Me.txtP25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP25.Height = 0.1496063!
        Me.txtP25.Left = 2.072917!
        Me.txtP25.Name = "txtP25"
        Me.txtP25.Style = "text-align: center; white-space: nowrap; "
        Me.txtP25.Text = Nothing
        Me.txtP25.Top = 2.338616!
        Me.txtP25.Width = 0.472441!
        '
        'txtP26
        '
        Me.txtP26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP26.Border.RightColor = System.Drawing.Color.Black
        Me.txtP26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP26.Border.TopColor = System.Drawing.Color.Black
        Me.txtP26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP26.Height = 0.1496063!
        Me.txtP26.Left = 2.5625!
        Me.txtP26.Name = "txtP26"
        Me.txtP26.Style = "text-align: center; white-space: nowrap; "
        Me.txtP26.Text = Nothing
        Me.txtP26.Top = 2.338616!
        Me.txtP26.Width = 0.472441!
        '
        'txtP27
        '
        Me.txtP27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP27.Border.RightColor = System.Drawing.Color.Black
        Me.txtP27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP27.Border.TopColor = System.Drawing.Color.Black
        Me.txtP27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP27.Height = 0.1496063!
        Me.txtP27.Left = 3.052083!
        Me.txtP27.Name = "txtP27"
        Me.txtP27.Style = "text-align: center; white-space: nowrap; "
        Me.txtP27.Text = Nothing
        Me.txtP27.Top = 2.338616!
        Me.txtP27.Width = 0.472441!
        '
        'txtP28
        '
        Me.txtP28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP28.Border.RightColor = System.Drawing.Color.Black
        Me.txtP28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP28.Border.TopColor = System.Drawing.Color.Black
        Me.txtP28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP28.Height = 0.1496063!
        Me.txtP28.Left = 3.541667!
        Me.txtP28.Name = "txtP28"
        Me.txtP28.Style = "text-align: center; white-space: nowrap; "
        Me.txtP28.Text = Nothing
        Me.txtP28.Top = 2.338616!
        Me.txtP28.Width = 0.472441!
        '
        'txtP29
        '
        Me.txtP29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP29.Border.RightColor = System.Drawing.Color.Black
        Me.txtP29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP29.Border.TopColor = System.Drawing.Color.Black
        Me.txtP29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP29.Height = 0.1496063!
        Me.txtP29.Left = 4.03125!
        Me.txtP29.Name = "txtP29"
        Me.txtP29.Style = "text-align: center; white-space: nowrap; "
        Me.txtP29.Text = Nothing
        Me.txtP29.Top = 2.338616!
        Me.txtP29.Width = 0.472441!
        '
        'txtP30
        '
        Me.txtP30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP30.Border.RightColor = System.Drawing.Color.Black
        Me.txtP30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP30.Border.TopColor = System.Drawing.Color.Black
        Me.txtP30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP30.Height = 0.1496063!
        Me.txtP30.Left = 4.520833!
        Me.txtP30.Name = "txtP30"
        Me.txtP30.Style = "text-align: center; white-space: nowrap; "
        Me.txtP30.Text = Nothing
        Me.txtP30.Top = 2.338616!
        Me.txtP30.Width = 0.472441!
        '
        'txtP31
        '
        Me.txtP31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP31.Border.RightColor = System.Drawing.Color.Black
        Me.txtP31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP31.Border.TopColor = System.Drawing.Color.Black
        Me.txtP31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP31.Height = 0.1496063!
        Me.txtP31.Left = 5.010417!
        Me.txtP31.Name = "txtP31"
        Me.txtP31.Style = "text-align: center; white-space: nowrap; "
        Me.txtP31.Text = Nothing
        Me.txtP31.Top = 2.338616!
        Me.txtP31.Width = 0.472441!
        '
        'txtP32
        '
        Me.txtP32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP32.Border.RightColor = System.Drawing.Color.Black
        Me.txtP32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP32.Border.TopColor = System.Drawing.Color.Black
        Me.txtP32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP32.Height = 0.1496063!
        Me.txtP32.Left = 5.5!
        Me.txtP32.Name = "txtP32"
        Me.txtP32.Style = "text-align: center; white-space: nowrap; "
        Me.txtP32.Text = Nothing
        Me.txtP32.Top = 2.338616!
        Me.txtP32.Width = 0.472441!
        '
        'txtP33
        '
        Me.txtP33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP33.Border.RightColor = System.Drawing.Color.Black
        Me.txtP33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP33.Border.TopColor = System.Drawing.Color.Black
        Me.txtP33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP33.Height = 0.1496063!
        Me.txtP33.Left = 5.989583!
        Me.txtP33.Name = "txtP33"
        Me.txtP33.Style = "text-align: center; white-space: nowrap; "
        Me.txtP33.Text = Nothing
        Me.txtP33.Top = 2.338616!
        Me.txtP33.Width = 0.472441!
        '
        'txtP34
        '
        Me.txtP34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP34.Border.RightColor = System.Drawing.Color.Black
        Me.txtP34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP34.Border.TopColor = System.Drawing.Color.Black
        Me.txtP34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP34.Height = 0.1496063!
        Me.txtP34.Left = 6.479167!
        Me.txtP34.Name = "txtP34"
        Me.txtP34.Style = "text-align: center; white-space: nowrap; "
        Me.txtP34.Text = Nothing
        Me.txtP34.Top = 2.338616!
        Me.txtP34.Width = 0.472441!
        '
        'txtP35
        '
        Me.txtP35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP35.Border.RightColor = System.Drawing.Color.Black
        Me.txtP35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP35.Border.TopColor = System.Drawing.Color.Black
        Me.txtP35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP35.Height = 0.1496063!
        Me.txtP35.Left = 6.96875!
        Me.txtP35.Name = "txtP35"
        Me.txtP35.Style = "text-align: center; white-space: nowrap; "
        Me.txtP35.Text = Nothing
        Me.txtP35.Top = 2.338616!
        Me.txtP35.Width = 0.472441!
        '
        'txtP36
        '
        Me.txtP36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP36.Border.RightColor = System.Drawing.Color.Black
        Me.txtP36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP36.Border.TopColor = System.Drawing.Color.Black
        Me.txtP36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP36.Height = 0.1496063!
        Me.txtP36.Left = 7.458334!
        Me.txtP36.Name = "txtP36"
        Me.txtP36.Style = "text-align: center; white-space: nowrap; "
        Me.txtP36.Text = Nothing
        Me.txtP36.Top = 2.338616!
        Me.txtP36.Width = 0.472441!
        '
        'txtP37
        '
        Me.txtP37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP37.Border.RightColor = System.Drawing.Color.Black
        Me.txtP37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP37.Border.TopColor = System.Drawing.Color.Black
        Me.txtP37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP37.Height = 0.1496063!
        Me.txtP37.Left = 7.947917!
        Me.txtP37.Name = "txtP37"
        Me.txtP37.Style = "text-align: center; white-space: nowrap; "
        Me.txtP37.Text = Nothing
        Me.txtP37.Top = 2.338616!
        Me.txtP37.Width = 0.472441!
        '
        'txtP38
        '
        Me.txtP38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP38.Border.RightColor = System.Drawing.Color.Black
        Me.txtP38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP38.Border.TopColor = System.Drawing.Color.Black
        Me.txtP38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP38.Height = 0.1496063!
        Me.txtP38.Left = 8.4375!
        Me.txtP38.Name = "txtP38"
        Me.txtP38.Style = "text-align: center; white-space: nowrap; "
        Me.txtP38.Text = Nothing
        Me.txtP38.Top = 2.338616!
        Me.txtP38.Width = 0.472441!
        '
        'txtP39
        '
        Me.txtP39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP39.Border.RightColor = System.Drawing.Color.Black
        Me.txtP39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP39.Border.TopColor = System.Drawing.Color.Black
        Me.txtP39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP39.Height = 0.1496063!
        Me.txtP39.Left = 8.927083!
        Me.txtP39.Name = "txtP39"
        Me.txtP39.Style = "text-align: center; white-space: nowrap; "
        Me.txtP39.Text = Nothing
        Me.txtP39.Top = 2.338616!
        Me.txtP39.Width = 0.472441!
        '
        'txtP40
        '
        Me.txtP40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP40.Border.RightColor = System.Drawing.Color.Black
        Me.txtP40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP40.Border.TopColor = System.Drawing.Color.Black
        Me.txtP40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP40.Height = 0.1496063!
        Me.txtP40.Left = 9.416667!
        Me.txtP40.Name = "txtP40"
        Me.txtP40.Style = "text-align: center; white-space: nowrap; "
        Me.txtP40.Text = Nothing
        Me.txtP40.Top = 2.338616!
        Me.txtP40.Width = 0.472441!
        '
        'txtP41
        '
        Me.txtP41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP41.Border.RightColor = System.Drawing.Color.Black
        Me.txtP41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP41.Border.TopColor = System.Drawing.Color.Black
        Me.txtP41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP41.Height = 0.1496063!
        Me.txtP41.Left = 9.906252!
        Me.txtP41.Name = "txtP41"
        Me.txtP41.Style = "text-align: center; white-space: nowrap; "
        Me.txtP41.Text = Nothing
        Me.txtP41.Top = 2.338616!
        Me.txtP41.Width = 0.472441!
        '
        'txtP42
        '
        Me.txtP42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP42.Border.RightColor = System.Drawing.Color.Black
        Me.txtP42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP42.Border.TopColor = System.Drawing.Color.Black
        Me.txtP42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP42.Height = 0.1496063!
        Me.txtP42.Left = 10.39583!
        Me.txtP42.Name = "txtP42"
        Me.txtP42.Style = "text-align: center; white-space: nowrap; "
        Me.txtP42.Text = Nothing
        Me.txtP42.Top = 2.338616!
        Me.txtP42.Width = 0.472441!
        '
        'TextBox82
        '
        Me.TextBox82.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox82.Height = 0.1496063!
        Me.TextBox82.Left = 0.0!
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox82.Text = "P"
        Me.TextBox82.Top = 2.338616!
        Me.TextBox82.Width = 0.472441!
        '
        'txtV22
        '
        Me.txtV22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.RightColor = System.Drawing.Color.Black
        Me.txtV22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.TopColor = System.Drawing.Color.Black
        Me.txtV22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Height = 0.1496063!
        Me.txtV22.Left = 0.6041667!
        Me.txtV22.Name = "txtV22"
        Me.txtV22.Style = "text-align: center; white-space: nowrap; "
        Me.txtV22.Text = Nothing
        Me.txtV22.Top = 2.046949!
        Me.txtV22.Width = 0.472441!
        '
        'txtV23
        '
        Me.txtV23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.RightColor = System.Drawing.Color.Black
        Me.txtV23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
