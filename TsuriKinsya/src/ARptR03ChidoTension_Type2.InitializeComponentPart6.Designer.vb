Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Me.TextBox79.Left = 0.0!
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
        Me.txtTo21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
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
        Me.txtTo22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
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
        Me.txtTo23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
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
        Me.txtTo24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.txtTo24.Text = Nothing
        Me.txtTo24.Top = 1.980209!
        Me.txtTo24.Width = 0.472441!
    End Sub
End Class
