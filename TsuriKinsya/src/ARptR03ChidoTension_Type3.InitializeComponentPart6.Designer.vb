Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは、ActiveReports デザイナで必要です。'
    'ActiveReports デザイナを使用して変更できます。'
    'コード エディタを使って変更しないでください。'
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtTNo13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479167!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo13.Text = Nothing
        Me.txtTNo13.Top = 0.2418799!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo14.Text = Nothing
        Me.txtTNo14.Top = 0.2418799!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo15.Text = Nothing
        Me.txtTNo15.Top = 0.2418799!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947917!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo16.Text = Nothing
        Me.txtTNo16.Top = 0.2418799!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.4375!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo17.Text = Nothing
        Me.txtTNo17.Top = 0.2418799!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo18.Text = Nothing
        Me.txtTNo18.Top = 0.2418799!
        Me.txtTNo18.Width = 0.472441!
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
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.41875!
        Me.Line10.Width = 10.90158!
        Me.Line10.X1 = 0.0!
        Me.Line10.X2 = 10.90158!
        Me.Line10.Y1 = 0.41875!
        Me.Line10.Y2 = 0.41875!
        '
        'TextBox24
        '
        Me.TextBox24.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox24.Height = 0.1574803!
        Me.TextBox24.Left = 0.0!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "text-align: center; "
        Me.TextBox24.Text = "No."
        Me.TextBox24.Top = 0.2418799!
        Me.TextBox24.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416667!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo19.Text = Nothing
        Me.txtTNo19.Top = 0.2418799!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.90625!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo20.Text = Nothing
        Me.txtTNo20.Top = 0.2418799!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo21.Text = Nothing
        Me.txtTNo21.Top = 0.2418799!
        Me.txtTNo21.Width = 0.472441!
        '
        'txtJyoutaiNo2
        '
        Me.txtJyoutaiNo2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Height = 0.1496063!
        Me.txtJyoutaiNo2.Left = 0.0!
        Me.txtJyoutaiNo2.Name = "txtJyoutaiNo2"
        Me.txtJyoutaiNo2.Style = "text-align: center; white-space: nowrap; "
        Me.txtJyoutaiNo2.Text = "(@)"
        Me.txtJyoutaiNo2.Top = 1.537501!
        Me.txtJyoutaiNo2.Width = 0.472441!
        '
        'txtPosition2
        '
        Me.txtPosition2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.CanGrow = False
        Me.txtPosition2.Height = 0.1496063!
        Me.txtPosition2.Left = 0.6041668!
        Me.txtPosition2.Name = "txtPosition2"
        Me.txtPosition2.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 1.537501!
        Me.txtPosition2.Width = 10.26378!
        '
        'txtTsa22
        '
        Me.txtTsa22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa22.Height = 0.1496063!
        Me.txtTsa22.Left = 0.6041667!
        Me.txtTsa22.Name = "txtTsa22"
        Me.txtTsa22.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa22.Text = Nothing
        Me.txtTsa22.Top = 1.68107!
        Me.txtTsa22.Width = 0.472441!
        '
        'txtTsa23
        '
        Me.txtTsa23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa23.Height = 0.1496063!
        Me.txtTsa23.Left = 1.09375!
        Me.txtTsa23.Name = "txtTsa23"
        Me.txtTsa23.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa23.Text = Nothing
        Me.txtTsa23.Top = 1.68107!
        Me.txtTsa23.Width = 0.472441!
        '
        'txtTsa24
        '
        Me.txtTsa24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa24.Height = 0.1496063!
        Me.txtTsa24.Left = 1.583333!
        Me.txtTsa24.Name = "txtTsa24"
        Me.txtTsa24.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa24.Text = Nothing
        Me.txtTsa24.Top = 1.68107!
        Me.txtTsa24.Width = 0.472441!
        '
        'txtTsa25
        '
        Me.txtTsa25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa25.Height = 0.1496063!
        Me.txtTsa25.Left = 2.072917!
        Me.txtTsa25.Name = "txtTsa25"
        Me.txtTsa25.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa25.Text = Nothing
        Me.txtTsa25.Top = 1.68107!
        Me.txtTsa25.Width = 0.472441!
        '
        'txtTsa26
        '
        Me.txtTsa26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa26.Height = 0.1496063!
        Me.txtTsa26.Left = 2.5625!
        Me.txtTsa26.Name = "txtTsa26"
        Me.txtTsa26.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa26.Text = Nothing
        Me.txtTsa26.Top = 1.68107!
        Me.txtTsa26.Width = 0.472441!
        '
        'txtTsa27
        '
        Me.txtTsa27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa27.Height = 0.1496063!
        Me.txtTsa27.Left = 3.052083!
        Me.txtTsa27.Name = "txtTsa27"
        Me.txtTsa27.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa27.Text = Nothing
        Me.txtTsa27.Top = 1.68107!
        Me.txtTsa27.Width = 0.472441!
        '
        'txtTsa28
        '
        Me.txtTsa28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa28.Height = 0.1496063!
        Me.txtTsa28.Left = 3.541667!
        Me.txtTsa28.Name = "txtTsa28"
        Me.txtTsa28.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa28.Text = Nothing
        Me.txtTsa28.Top = 1.68107!
        Me.txtTsa28.Width = 0.472441!
        '
        'txtTsa29
        '
        Me.txtTsa29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa29.Height = 0.1496063!
        Me.txtTsa29.Left = 4.03125!
        Me.txtTsa29.Name = "txtTsa29"
        Me.txtTsa29.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa29.Text = Nothing
        Me.txtTsa29.Top = 1.68107!
        Me.txtTsa29.Width = 0.472441!
        '
        'txtTsa30
        '
        Me.txtTsa30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa30.Height = 0.1496063!
        Me.txtTsa30.Left = 4.520833!
        Me.txtTsa30.Name = "txtTsa30"
        Me.txtTsa30.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa30.Text = Nothing
        Me.txtTsa30.Top = 1.68107!
        Me.txtTsa30.Width = 0.472441!
        '
        'txtTsa31
        '
        Me.txtTsa31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa31.Height = 0.1496063!
        Me.txtTsa31.Left = 5.010417!
        Me.txtTsa31.Name = "txtTsa31"
        Me.txtTsa31.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa31.Text = Nothing
        Me.txtTsa31.Top = 1.68107!
        Me.txtTsa31.Width = 0.472441!
        '
        'txtTsa32
        '
        Me.txtTsa32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa32.Height = 0.1496063!
        Me.txtTsa32.Left = 5.5!
        Me.txtTsa32.Name = "txtTsa32"
        Me.txtTsa32.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa32.Text = Nothing
        Me.txtTsa32.Top = 1.68107!
        Me.txtTsa32.Width = 0.472441!
        '
        'txtTsa33
        '
        Me.txtTsa33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa33.Height = 0.1496063!
        Me.txtTsa33.Left = 5.989583!
        Me.txtTsa33.Name = "txtTsa33"
        Me.txtTsa33.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa33.Text = Nothing
        Me.txtTsa33.Top = 1.68107!
        Me.txtTsa33.Width = 0.472441!
        '
        'txtTsa34
        '
        Me.txtTsa34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa34.Height = 0.1496063!
        Me.txtTsa34.Left = 6.479167!
        Me.txtTsa34.Name = "txtTsa34"
        Me.txtTsa34.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa34.Text = Nothing
        Me.txtTsa34.Top = 1.68107!
        Me.txtTsa34.Width = 0.472441!
        '
        'txtTsa35
        '
        Me.txtTsa35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa35.Height = 0.1496063!
        Me.txtTsa35.Left = 6.96875!
        Me.txtTsa35.Name = "txtTsa35"
        Me.txtTsa35.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa35.Text = Nothing
        Me.txtTsa35.Top = 1.68107!
        Me.txtTsa35.Width = 0.472441!
        '
        'txtTsa36
        '
        Me.txtTsa36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa36.Height = 0.1496063!
        Me.txtTsa36.Left = 7.458333!
        Me.txtTsa36.Name = "txtTsa36"
        Me.txtTsa36.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa36.Text = Nothing
        Me.txtTsa36.Top = 1.68107!
        Me.txtTsa36.Width = 0.472441!
        '
        'txtTsa37
        '
        Me.txtTsa37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa37.Height = 0.1496063!
        Me.txtTsa37.Left = 7.947917!
        Me.txtTsa37.Name = "txtTsa37"
        Me.txtTsa37.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa37.Text = Nothing
        Me.txtTsa37.Top = 1.68107!
        Me.txtTsa37.Width = 0.472441!
        '
        'txtTsa38
        '
        Me.txtTsa38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa38.Height = 0.1496063!
        Me.txtTsa38.Left = 8.4375!
        Me.txtTsa38.Name = "txtTsa38"
        Me.txtTsa38.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa38.Text = Nothing
        Me.txtTsa38.Top = 1.68107!
        Me.txtTsa38.Width = 0.472441!
        '
        'txtTsa39
        '
        Me.txtTsa39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa39.Height = 0.1496063!
        Me.txtTsa39.Left = 8.927083!
        Me.txtTsa39.Name = "txtTsa39"
        Me.txtTsa39.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa39.Text = Nothing
        Me.txtTsa39.Top = 1.68107!
        Me.txtTsa39.Width = 0.472441!
        '
        'txtTsa40
        '
        Me.txtTsa40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa40.Height = 0.1496063!
        Me.txtTsa40.Left = 9.416667!
        Me.txtTsa40.Name = "txtTsa40"
        Me.txtTsa40.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa40.Text = Nothing
        Me.txtTsa40.Top = 1.68107!
        Me.txtTsa40.Width = 0.472441!
        '
        'txtTsa41
        '
        Me.txtTsa41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa41.Height = 0.1496063!
        Me.txtTsa41.Left = 9.90625!
        Me.txtTsa41.Name = "txtTsa41"
        Me.txtTsa41.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa41.Text = Nothing
        Me.txtTsa41.Top = 1.68107!
        Me.txtTsa41.Width = 0.472441!
        '
        'txtTsa42
        '
        Me.txtTsa42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa42.Height = 0.1496063!
        Me.txtTsa42.Left = 10.39583!
        Me.txtTsa42.Name = "txtTsa42"
        Me.txtTsa42.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa42.Text = Nothing
        Me.txtTsa42.Top = 1.68107!
        Me.txtTsa42.Width = 0.472441!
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
        Me.TextBox56.Text = "Tsa"
        Me.TextBox56.Top = 1.68107!
        Me.TextBox56.Width = 0.472441!
        '
        'txtTsb22
        '
        Me.txtTsb22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb22.Height = 0.1496063!
        Me.txtTsb22.Left = 0.6041667!
        Me.txtTsb22.Name = "txtTsb22"
        Me.txtTsb22.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb22.Text = Nothing
        Me.txtTsb22.Top = 1.83276!
        Me.txtTsb22.Width = 0.472441!
        '
        'txtTsb23
        '
        Me.txtTsb23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb23.Height = 0.1496063!
        Me.txtTsb23.Left = 1.09375!
        Me.txtTsb23.Name = "txtTsb23"
        Me.txtTsb23.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb23.Text = Nothing
        Me.txtTsb23.Top = 1.83276!
        Me.txtTsb23.Width = 0.472441!
        '
        'txtTsb24
        '
        Me.txtTsb24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb24.Height = 0.1496063!
        Me.txtTsb24.Left = 1.583333!
        Me.txtTsb24.Name = "txtTsb24"
        Me.txtTsb24.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb24.Text = Nothing
        Me.txtTsb24.Top = 1.83276!
        Me.txtTsb24.Width = 0.472441!
        '
        'txtTsb25
        '
        Me.txtTsb25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb25.Height = 0.1496063!
        Me.txtTsb25.Left = 2.072917!
        Me.txtTsb25.Name = "txtTsb25"
        Me.txtTsb25.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb25.Text = Nothing
        Me.txtTsb25.Top = 1.83276!
        Me.txtTsb25.Width = 0.472441!
        '
        'txtTsb26
        '
        Me.txtTsb26.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
