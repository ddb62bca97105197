Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Line11.Top = 2.427085!
        Me.Line11.Width = 10.90158!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 10.90158!
        Me.Line11.Y1 = 2.427085!
        Me.Line11.Y2 = 2.427085!
        Me.txtR22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR22.Border.RightColor = System.Drawing.Color.Black
        Me.txtR22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR22.Border.TopColor = System.Drawing.Color.Black
        Me.txtR22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR22.Height = 0.1496063!
        Me.txtR22.Left = 0.6041667!
        Me.txtR22.Name = "txtR22"
        Me.txtR22.Style = "text-align: center; white-space: nowrap; "
        Me.txtR22.Text = Nothing
        Me.txtR22.Top = 2.265699!
        Me.txtR22.Width = 0.472441!
        '
        'txtR23
        '
        Me.txtR23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR23.Border.RightColor = System.Drawing.Color.Black
        Me.txtR23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR23.Border.TopColor = System.Drawing.Color.Black
        Me.txtR23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR23.Height = 0.1496063!
        Me.txtR23.Left = 1.09375!
        Me.txtR23.Name = "txtR23"
        Me.txtR23.Style = "text-align: center; white-space: nowrap; "
        Me.txtR23.Text = Nothing
        Me.txtR23.Top = 2.265699!
        Me.txtR23.Width = 0.472441!
        '
        'txtR24
        '
        Me.txtR24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR24.Border.RightColor = System.Drawing.Color.Black
        Me.txtR24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR24.Border.TopColor = System.Drawing.Color.Black
        Me.txtR24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR24.Height = 0.1496063!
        Me.txtR24.Left = 1.583333!
        Me.txtR24.Name = "txtR24"
        Me.txtR24.Style = "text-align: center; white-space: nowrap; "
        Me.txtR24.Text = Nothing
        Me.txtR24.Top = 2.265699!
        Me.txtR24.Width = 0.472441!
        '
        'txtR25
        '
        Me.txtR25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR25.Border.RightColor = System.Drawing.Color.Black
        Me.txtR25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR25.Border.TopColor = System.Drawing.Color.Black
        Me.txtR25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR25.Height = 0.1496063!
        Me.txtR25.Left = 2.072917!
        Me.txtR25.Name = "txtR25"
        Me.txtR25.Style = "text-align: center; white-space: nowrap; "
        Me.txtR25.Text = Nothing
        Me.txtR25.Top = 2.265699!
        Me.txtR25.Width = 0.472441!
        '
        'txtR26
        '
        Me.txtR26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR26.Border.RightColor = System.Drawing.Color.Black
        Me.txtR26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR26.Border.TopColor = System.Drawing.Color.Black
        Me.txtR26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR26.Height = 0.1496063!
        Me.txtR26.Left = 2.5625!
        Me.txtR26.Name = "txtR26"
        Me.txtR26.Style = "text-align: center; white-space: nowrap; "
        Me.txtR26.Text = Nothing
        Me.txtR26.Top = 2.265699!
        Me.txtR26.Width = 0.472441!
        '
        'txtR27
        '
        Me.txtR27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR27.Border.RightColor = System.Drawing.Color.Black
        Me.txtR27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR27.Border.TopColor = System.Drawing.Color.Black
        Me.txtR27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR27.Height = 0.1496063!
        Me.txtR27.Left = 3.052083!
        Me.txtR27.Name = "txtR27"
        Me.txtR27.Style = "text-align: center; white-space: nowrap; "
        Me.txtR27.Text = Nothing
        Me.txtR27.Top = 2.265699!
        Me.txtR27.Width = 0.472441!
        '
        'txtR28
        '
        Me.txtR28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR28.Border.RightColor = System.Drawing.Color.Black
        Me.txtR28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR28.Border.TopColor = System.Drawing.Color.Black
        Me.txtR28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR28.Height = 0.1496063!
        Me.txtR28.Left = 3.541667!
        Me.txtR28.Name = "txtR28"
        Me.txtR28.Style = "text-align: center; white-space: nowrap; "
        Me.txtR28.Text = Nothing
        Me.txtR28.Top = 2.265699!
        Me.txtR28.Width = 0.472441!
        '
        'txtR29
        '
        Me.txtR29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR29.Border.RightColor = System.Drawing.Color.Black
        Me.txtR29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR29.Border.TopColor = System.Drawing.Color.Black
        Me.txtR29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR29.Height = 0.1496063!
        Me.txtR29.Left = 4.03125!
        Me.txtR29.Name = "txtR29"
        Me.txtR29.Style = "text-align: center; white-space: nowrap; "
        Me.txtR29.Text = Nothing
        Me.txtR29.Top = 2.265699!
        Me.txtR29.Width = 0.472441!
        '
        'txtR30
        '
        Me.txtR30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR30.Border.RightColor = System.Drawing.Color.Black
        Me.txtR30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR30.Border.TopColor = System.Drawing.Color.Black
        Me.txtR30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR30.Height = 0.1496063!
        Me.txtR30.Left = 4.520833!
        Me.txtR30.Name = "txtR30"
        Me.txtR30.Style = "text-align: center; white-space: nowrap; "
        Me.txtR30.Text = Nothing
        Me.txtR30.Top = 2.265699!
        Me.txtR30.Width = 0.472441!
        '
        'txtR31
        '
        Me.txtR31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR31.Border.RightColor = System.Drawing.Color.Black
        Me.txtR31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR31.Border.TopColor = System.Drawing.Color.Black
        Me.txtR31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR31.Height = 0.1496063!
        Me.txtR31.Left = 5.010417!
        Me.txtR31.Name = "txtR31"
        Me.txtR31.Style = "text-align: center; white-space: nowrap; "
        Me.txtR31.Text = Nothing
        Me.txtR31.Top = 2.265699!
        Me.txtR31.Width = 0.472441!
        '
        'txtR32
        '
        Me.txtR32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR32.Border.RightColor = System.Drawing.Color.Black
        Me.txtR32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR32.Border.TopColor = System.Drawing.Color.Black
        Me.txtR32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR32.Height = 0.1496063!
        Me.txtR32.Left = 5.5!
        Me.txtR32.Name = "txtR32"
        Me.txtR32.Style = "text-align: center; white-space: nowrap; "
        Me.txtR32.Text = Nothing
        Me.txtR32.Top = 2.265699!
        Me.txtR32.Width = 0.472441!
        '
        'txtR33
        '
        Me.txtR33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR33.Border.RightColor = System.Drawing.Color.Black
        Me.txtR33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR33.Border.TopColor = System.Drawing.Color.Black
        Me.txtR33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR33.Height = 0.1496063!
        Me.txtR33.Left = 5.989583!
        Me.txtR33.Name = "txtR33"
        Me.txtR33.Style = "text-align: center; white-space: nowrap; "
        Me.txtR33.Text = Nothing
        Me.txtR33.Top = 2.265699!
        Me.txtR33.Width = 0.472441!
        '
        'txtR34
        '
        Me.txtR34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR34.Border.RightColor = System.Drawing.Color.Black
        Me.txtR34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR34.Border.TopColor = System.Drawing.Color.Black
        Me.txtR34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR34.Height = 0.1496063!
        Me.txtR34.Left = 6.479167!
        Me.txtR34.Name = "txtR34"
        Me.txtR34.Style = "text-align: center; white-space: nowrap; "
        Me.txtR34.Text = Nothing
        Me.txtR34.Top = 2.265699!
        Me.txtR34.Width = 0.472441!
        '
        'txtR35
        '
        Me.txtR35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR35.Border.RightColor = System.Drawing.Color.Black
        Me.txtR35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR35.Border.TopColor = System.Drawing.Color.Black
        Me.txtR35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR35.Height = 0.1496063!
        Me.txtR35.Left = 6.96875!
        Me.txtR35.Name = "txtR35"
        Me.txtR35.Style = "text-align: center; white-space: nowrap; "
        Me.txtR35.Text = Nothing
        Me.txtR35.Top = 2.265699!
        Me.txtR35.Width = 0.472441!
        '
        'txtR36
        '
        Me.txtR36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR36.Border.RightColor = System.Drawing.Color.Black
        Me.txtR36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR36.Border.TopColor = System.Drawing.Color.Black
        Me.txtR36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR36.Height = 0.1496063!
        Me.txtR36.Left = 7.458334!
        Me.txtR36.Name = "txtR36"
        Me.txtR36.Style = "text-align: center; white-space: nowrap; "
        Me.txtR36.Text = Nothing
        Me.txtR36.Top = 2.265699!
        Me.txtR36.Width = 0.472441!
        '
        'txtR37
        '
        Me.txtR37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR37.Border.RightColor = System.Drawing.Color.Black
        Me.txtR37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR37.Border.TopColor = System.Drawing.Color.Black
        Me.txtR37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR37.Height = 0.1496063!
        Me.txtR37.Left = 7.947917!
        Me.txtR37.Name = "txtR37"
        Me.txtR37.Style = "text-align: center; white-space: nowrap; "
        Me.txtR37.Text = Nothing
        Me.txtR37.Top = 2.265699!
        Me.txtR37.Width = 0.472441!
        '
        'txtR38
        '
        Me.txtR38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR38.Border.RightColor = System.Drawing.Color.Black
        Me.txtR38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR38.Border.TopColor = System.Drawing.Color.Black
        Me.txtR38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR38.Height = 0.1496063!
        Me.txtR38.Left = 8.4375!
        Me.txtR38.Name = "txtR38"
        Me.txtR38.Style = "text-align: center; white-space: nowrap; "
        Me.txtR38.Text = Nothing
        Me.txtR38.Top = 2.265699!
        Me.txtR38.Width = 0.472441!
        '
        'txtR39
        '
        Me.txtR39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR39.Border.RightColor = System.Drawing.Color.Black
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
    End Sub

End Class
