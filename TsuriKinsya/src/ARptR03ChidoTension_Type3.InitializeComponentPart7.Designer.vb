Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtTsb26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb26.Height = 0.1496063!
        Me.txtTsb26.Left = 2.5625!
        Me.txtTsb26.Name = "txtTsb26"
        Me.txtTsb26.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb26.Text = Nothing
        Me.txtTsb26.Top = 1.83276!
        Me.txtTsb26.Width = 0.472441!
        '
        'txtTsb27
        '
        Me.txtTsb27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb27.Height = 0.1496063!
        Me.txtTsb27.Left = 3.052083!
        Me.txtTsb27.Name = "txtTsb27"
        Me.txtTsb27.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb27.Text = Nothing
        Me.txtTsb27.Top = 1.83276!
        Me.txtTsb27.Width = 0.472441!
        '
        'txtTsb28
        '
        Me.txtTsb28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb28.Height = 0.1496063!
        Me.txtTsb28.Left = 3.541667!
        Me.txtTsb28.Name = "txtTsb28"
        Me.txtTsb28.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb28.Text = Nothing
        Me.txtTsb28.Top = 1.83276!
        Me.txtTsb28.Width = 0.472441!
        '
        'txtTsb29
        '
        Me.txtTsb29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb29.Height = 0.1496063!
        Me.txtTsb29.Left = 4.03125!
        Me.txtTsb29.Name = "txtTsb29"
        Me.txtTsb29.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb29.Text = Nothing
        Me.txtTsb29.Top = 1.83276!
        Me.txtTsb29.Width = 0.472441!
        '
        'txtTsb30
        '
        Me.txtTsb30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb30.Height = 0.1496063!
        Me.txtTsb30.Left = 4.520833!
        Me.txtTsb30.Name = "txtTsb30"
        Me.txtTsb30.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb30.Text = Nothing
        Me.txtTsb30.Top = 1.83276!
        Me.txtTsb30.Width = 0.472441!
        '
        'txtTsb31
        '
        Me.txtTsb31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb31.Height = 0.1496063!
        Me.txtTsb31.Left = 5.010417!
        Me.txtTsb31.Name = "txtTsb31"
        Me.txtTsb31.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb31.Text = Nothing
        Me.txtTsb31.Top = 1.83276!
        Me.txtTsb31.Width = 0.472441!
        '
        'txtTsb32
        '
        Me.txtTsb32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb32.Height = 0.1496063!
        Me.txtTsb32.Left = 5.5!
        Me.txtTsb32.Name = "txtTsb32"
        Me.txtTsb32.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb32.Text = Nothing
        Me.txtTsb32.Top = 1.83276!
        Me.txtTsb32.Width = 0.472441!
        '
        'txtTsb33
        '
        Me.txtTsb33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb33.Height = 0.1496063!
        Me.txtTsb33.Left = 5.989583!
        Me.txtTsb33.Name = "txtTsb33"
        Me.txtTsb33.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb33.Text = Nothing
        Me.txtTsb33.Top = 1.83276!
        Me.txtTsb33.Width = 0.472441!
        '
        'txtTsb34
        '
        Me.txtTsb34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb34.Height = 0.1496063!
        Me.txtTsb34.Left = 6.479167!
        Me.txtTsb34.Name = "txtTsb34"
        Me.txtTsb34.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb34.Text = Nothing
        Me.txtTsb34.Top = 1.83276!
        Me.txtTsb34.Width = 0.472441!
        '
        'txtTsb35
        '
        Me.txtTsb35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb35.Height = 0.1496063!
        Me.txtTsb35.Left = 6.96875!
        Me.txtTsb35.Name = "txtTsb35"
        Me.txtTsb35.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb35.Text = Nothing
        Me.txtTsb35.Top = 1.83276!
        Me.txtTsb35.Width = 0.472441!
        '
        'txtTsb36
        '
        Me.txtTsb36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb36.Height = 0.1496063!
        Me.txtTsb36.Left = 7.458333!
        Me.txtTsb36.Name = "txtTsb36"
        Me.txtTsb36.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb36.Text = Nothing
        Me.txtTsb36.Top = 1.83276!
        Me.txtTsb36.Width = 0.472441!
        '
        'txtTsb37
        '
        Me.txtTsb37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb37.Height = 0.1496063!
        Me.txtTsb37.Left = 7.947917!
        Me.txtTsb37.Name = "txtTsb37"
        Me.txtTsb37.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb37.Text = Nothing
        Me.txtTsb37.Top = 1.83276!
        Me.txtTsb37.Width = 0.472441!
        '
        'txtTsb38
        '
        Me.txtTsb38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb38.Height = 0.1496063!
        Me.txtTsb38.Left = 8.4375!
        Me.txtTsb38.Name = "txtTsb38"
        Me.txtTsb38.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb38.Text = Nothing
        Me.txtTsb38.Top = 1.83276!
        Me.txtTsb38.Width = 0.472441!
        '
        'txtTsb39
        '
        Me.txtTsb39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb39.Height = 0.1496063!
        Me.txtTsb39.Left = 8.927083!
        Me.txtTsb39.Name = "txtTsb39"
        Me.txtTsb39.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb39.Text = Nothing
        Me.txtTsb39.Top = 1.83276!
        Me.txtTsb39.Width = 0.472441!
        '
        'txtTsb40
        '
        Me.txtTsb40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb40.Height = 0.1496063!
        Me.txtTsb40.Left = 9.416667!
        Me.txtTsb40.Name = "txtTsb40"
        Me.txtTsb40.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb40.Text = Nothing
        Me.txtTsb40.Top = 1.83276!
        Me.txtTsb40.Width = 0.472441!
        '
        'txtTsb41
        '
        Me.txtTsb41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb41.Height = 0.1496063!
        Me.txtTsb41.Left = 9.90625!
        Me.txtTsb41.Name = "txtTsb41"
        Me.txtTsb41.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb41.Text = Nothing
        Me.txtTsb41.Top = 1.83276!
        Me.txtTsb41.Width = 0.472441!
        '
        'txtTsb42
        '
        Me.txtTsb42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb42.Height = 0.1496063!
        Me.txtTsb42.Left = 10.39583!
        Me.txtTsb42.Name = "txtTsb42"
        Me.txtTsb42.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb42.Text = Nothing
        Me.txtTsb42.Top = 1.83276!
        Me.txtTsb42.Width = 0.472441!
        '
        'TextBox79
        '
        Me.TextBox79.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox79.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox79.Height = 0.1496063!
        Me.TextBox79.Left = 0!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox79.Text = "(Tsb)"
        Me.TextBox79.Top = 1.83276!
        Me.TextBox79.Width = 0.472441!
        '
        'txtTo21
        '
        Me.txtTo21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo21.Height = 0.1496063!
        Me.txtTo21.Left = 0.8437502!
        Me.txtTo21.Name = "txtTo21"
        Me.txtTo21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo21.Text = Nothing
        Me.txtTo21.Top = 1.980209!
        Me.txtTo21.Width = 0.472441!
        '
        'txtTo22
        '
        Me.txtTo22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo22.Height = 0.1496063!
        Me.txtTo22.Left = 1.333333!
        Me.txtTo22.Name = "txtTo22"
        Me.txtTo22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo22.Text = Nothing
        Me.txtTo22.Top = 1.980209!
        Me.txtTo22.Width = 0.472441!
        '
        'txtTo23
        '
        Me.txtTo23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo23.Height = 0.1496063!
        Me.txtTo23.Left = 1.822916!
        Me.txtTo23.Name = "txtTo23"
        Me.txtTo23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo23.Text = Nothing
        Me.txtTo23.Top = 1.980209!
        Me.txtTo23.Width = 0.472441!
        '
        'txtTo24
        '
        Me.txtTo24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo24.Height = 0.1496063!
        Me.txtTo24.Left = 2.3125!
        Me.txtTo24.Name = "txtTo24"
        Me.txtTo24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo24.Text = Nothing
        Me.txtTo24.Top = 1.980209!
        Me.txtTo24.Width = 0.472441!
        '
        'txtTo25
        '
        Me.txtTo25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo25.Height = 0.1496063!
        Me.txtTo25.Left = 2.802083!
        Me.txtTo25.Name = "txtTo25"
        Me.txtTo25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo25.Text = Nothing
        Me.txtTo25.Top = 1.980209!
        Me.txtTo25.Width = 0.472441!
        '
        'txtTo26
        '
        Me.txtTo26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo26.Height = 0.1496063!
        Me.txtTo26.Left = 3.291666!
        Me.txtTo26.Name = "txtTo26"
        Me.txtTo26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo26.Text = Nothing
        Me.txtTo26.Top = 1.980209!
        Me.txtTo26.Width = 0.472441!
        '
        'txtTo27
        '
        Me.txtTo27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo27.Height = 0.1496063!
        Me.txtTo27.Left = 3.78125!
        Me.txtTo27.Name = "txtTo27"
        Me.txtTo27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo27.Text = Nothing
        Me.txtTo27.Top = 1.980209!
        Me.txtTo27.Width = 0.472441!
        '
        'txtTo28
        '
        Me.txtTo28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo28.Height = 0.1496063!
        Me.txtTo28.Left = 4.270833!
        Me.txtTo28.Name = "txtTo28"
        Me.txtTo28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo28.Text = Nothing
        Me.txtTo28.Top = 1.980209!
        Me.txtTo28.Width = 0.472441!
        '
        'txtTo29
        '
        Me.txtTo29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo29.Height = 0.1496063!
        Me.txtTo29.Left = 4.760416!
        Me.txtTo29.Name = "txtTo29"
        Me.txtTo29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo29.Text = Nothing
        Me.txtTo29.Top = 1.980209!
        Me.txtTo29.Width = 0.472441!
        '
        'txtTo30
        '
        Me.txtTo30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo30.Height = 0.1496063!
        Me.txtTo30.Left = 5.25!
        Me.txtTo30.Name = "txtTo30"
        Me.txtTo30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo30.Text = Nothing
        Me.txtTo30.Top = 1.980209!
        Me.txtTo30.Width = 0.472441!
        '
        'txtTo31
        '
        Me.txtTo31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo31.Height = 0.1496063!
        Me.txtTo31.Left = 5.739583!
        Me.txtTo31.Name = "txtTo31"
        Me.txtTo31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo31.Text = Nothing
        Me.txtTo31.Top = 1.980209!
        Me.txtTo31.Width = 0.472441!
        '
        'txtTo32
        '
        Me.txtTo32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo32.Height = 0.1496063!
        Me.txtTo32.Left = 6.229167!
        Me.txtTo32.Name = "txtTo32"
        Me.txtTo32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo32.Text = Nothing
        Me.txtTo32.Top = 1.980209!
        Me.txtTo32.Width = 0.472441!
        '
        'txtTo33
        '
        Me.txtTo33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo33.Height = 0.1496063!
        Me.txtTo33.Left = 6.71875!
        Me.txtTo33.Name = "txtTo33"
        Me.txtTo33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo33.Text = Nothing
        Me.txtTo33.Top = 1.980209!
        Me.txtTo33.Width = 0.472441!
        '
        'txtTo34
        '
        Me.txtTo34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo34.Height = 0.1496063!
        Me.txtTo34.Left = 7.208333!
        Me.txtTo34.Name = "txtTo34"
        Me.txtTo34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo34.Text = Nothing
        Me.txtTo34.Top = 1.980209!
        Me.txtTo34.Width = 0.472441!
        '
        'txtTo35
        '
        Me.txtTo35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo35.Height = 0.1496063!
        Me.txtTo35.Left = 7.697917!
        Me.txtTo35.Name = "txtTo35"
        Me.txtTo35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo35.Text = Nothing
        Me.txtTo35.Top = 1.980209!
        Me.txtTo35.Width = 0.472441!
        '
        'txtTo36
        '
        Me.txtTo36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo36.Height = 0.1496063!
        Me.txtTo36.Left = 8.1875!
        Me.txtTo36.Name = "txtTo36"
        Me.txtTo36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo36.Text = Nothing
        Me.txtTo36.Top = 1.980209!
        Me.txtTo36.Width = 0.472441!
        '
        'txtTo37
        '
        Me.txtTo37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo37.Height = 0.1496063!
        Me.txtTo37.Left = 8.677085!
        Me.txtTo37.Name = "txtTo37"
        Me.txtTo37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo37.Text = Nothing
        Me.txtTo37.Top = 1.980209!
        Me.txtTo37.Width = 0.472441!
        '
        'txtTo38
        '
        Me.txtTo38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo38.Height = 0.1496063!
        Me.txtTo38.Left = 9.166668!
        Me.txtTo38.Name = "txtTo38"
        Me.txtTo38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo38.Text = Nothing
        Me.txtTo38.Top = 1.980209!
        Me.txtTo38.Width = 0.472441!
        '
        'txtTo39
        '
        Me.txtTo39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo39.Height = 0.1496063!
        Me.txtTo39.Left = 9.656251!
        Me.txtTo39.Name = "txtTo39"
        Me.txtTo39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo39.Text = Nothing
        Me.txtTo39.Top = 1.980209!
        Me.txtTo39.Width = 0.472441!
        '
        'txtTo40
        '
        Me.txtTo40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo40.Height = 0.1496063!
        Me.txtTo40.Left = 10.14583!
        Me.txtTo40.Name = "txtTo40"
        Me.txtTo40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.txtTo40.Text = Nothing
        Me.txtTo40.Top = 1.980209!
        Me.txtTo40.Width = 0.472441!
        '
        'TextBox100
        '
        Me.TextBox100.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Height = 0.1496063!
        Me.TextBox100.Left = 0!
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.TextBox100.Text = "To"
        Me.TextBox100.Top = 1.980209!
        Me.TextBox100.Width = 0.472441!
        '
    End Sub
End Class
