Option Strict Off
Option Explicit On

Partial Public Class ARptR03ChidoTension_Type3
	Inherits DataDynamics.ActiveReports.ActiveReport3
	
	'注意: 以下のプロシージャは ActiveReports デザイナで必要です。
	'ActiveReports デザイナを使用して変更できます。
	'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.txtTsa05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa05.Height = 0.1496063!
        Me.txtTsa05.Left = 2.5625!
        Me.txtTsa05.Name = "txtTsa05"
        Me.txtTsa05.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa05.Text = Nothing
        Me.txtTsa05.Top = 0.5810696!
        Me.txtTsa05.Width = 0.472441!
        '
        'txtTsa06
        '
        Me.txtTsa06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa06.Height = 0.1496063!
        Me.txtTsa06.Left = 3.052083!
        Me.txtTsa06.Name = "txtTsa06"
        Me.txtTsa06.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa06.Text = Nothing
        Me.txtTsa06.Top = 0.5810696!
        Me.txtTsa06.Width = 0.472441!
        '
        'txtTsa07
        '
        Me.txtTsa07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa07.Height = 0.1496063!
        Me.txtTsa07.Left = 3.541667!
        Me.txtTsa07.Name = "txtTsa07"
        Me.txtTsa07.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa07.Text = Nothing
        Me.txtTsa07.Top = 0.5810696!
        Me.txtTsa07.Width = 0.472441!
        '
        'txtTsa08
        '
        Me.txtTsa08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa08.Height = 0.1496063!
        Me.txtTsa08.Left = 4.03125!
        Me.txtTsa08.Name = "txtTsa08"
        Me.txtTsa08.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa08.Text = Nothing
        Me.txtTsa08.Top = 0.5810696!
        Me.txtTsa08.Width = 0.472441!
        '
        'txtTsa09
        '
        Me.txtTsa09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa09.Height = 0.1496063!
        Me.txtTsa09.Left = 4.520833!
        Me.txtTsa09.Name = "txtTsa09"
        Me.txtTsa09.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa09.Text = Nothing
        Me.txtTsa09.Top = 0.5810696!
        Me.txtTsa09.Width = 0.472441!
        '
        'txtTsa10
        '
        Me.txtTsa10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa10.Height = 0.1496063!
        Me.txtTsa10.Left = 5.010417!
        Me.txtTsa10.Name = "txtTsa10"
        Me.txtTsa10.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa10.Text = Nothing
        Me.txtTsa10.Top = 0.5810696!
        Me.txtTsa10.Width = 0.472441!
        '
        'txtTsa11
        '
        Me.txtTsa11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa11.Height = 0.1496063!
        Me.txtTsa11.Left = 5.5!
        Me.txtTsa11.Name = "txtTsa11"
        Me.txtTsa11.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa11.Text = Nothing
        Me.txtTsa11.Top = 0.5810696!
        Me.txtTsa11.Width = 0.472441!
        '
        'txtTsa12
        '
        Me.txtTsa12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa12.Height = 0.1496063!
        Me.txtTsa12.Left = 5.989583!
        Me.txtTsa12.Name = "txtTsa12"
        Me.txtTsa12.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa12.Text = Nothing
        Me.txtTsa12.Top = 0.5810696!
        Me.txtTsa12.Width = 0.472441!
        '
        'txtTsa13
        '
        Me.txtTsa13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa13.Height = 0.1496063!
        Me.txtTsa13.Left = 6.479167!
        Me.txtTsa13.Name = "txtTsa13"
        Me.txtTsa13.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa13.Text = Nothing
        Me.txtTsa13.Top = 0.5810696!
        Me.txtTsa13.Width = 0.472441!
        '
        'txtTsa14
        '
        Me.txtTsa14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa14.Height = 0.1496063!
        Me.txtTsa14.Left = 6.96875!
        Me.txtTsa14.Name = "txtTsa14"
        Me.txtTsa14.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa14.Text = Nothing
        Me.txtTsa14.Top = 0.5810696!
        Me.txtTsa14.Width = 0.472441!
        '
        'txtTsa15
        '
        Me.txtTsa15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa15.Height = 0.1496063!
        Me.txtTsa15.Left = 7.458333!
        Me.txtTsa15.Name = "txtTsa15"
        Me.txtTsa15.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa15.Text = Nothing
        Me.txtTsa15.Top = 0.5810696!
        Me.txtTsa15.Width = 0.472441!
        '
        'txtTsa16
        '
        Me.txtTsa16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa16.Height = 0.1496063!
        Me.txtTsa16.Left = 7.947917!
        Me.txtTsa16.Name = "txtTsa16"
        Me.txtTsa16.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa16.Text = Nothing
        Me.txtTsa16.Top = 0.5810696!
        Me.txtTsa16.Width = 0.472441!
        '
        'txtTsa17
        '
        Me.txtTsa17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa17.Height = 0.1496063!
        Me.txtTsa17.Left = 8.4375!
        Me.txtTsa17.Name = "txtTsa17"
        Me.txtTsa17.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa17.Text = Nothing
        Me.txtTsa17.Top = 0.5810696!
        Me.txtTsa17.Width = 0.472441!
        '
        'txtTsa18
        '
        Me.txtTsa18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa18.Height = 0.1496063!
        Me.txtTsa18.Left = 8.927083!
        Me.txtTsa18.Name = "txtTsa18"
        Me.txtTsa18.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa18.Text = Nothing
        Me.txtTsa18.Top = 0.5810696!
        Me.txtTsa18.Width = 0.472441!
        '
        'txtTsa19
        '
        Me.txtTsa19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa19.Height = 0.1496063!
        Me.txtTsa19.Left = 9.416667!
        Me.txtTsa19.Name = "txtTsa19"
        Me.txtTsa19.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa19.Text = Nothing
        Me.txtTsa19.Top = 0.5810696!
        Me.txtTsa19.Width = 0.472441!
        '
        'txtTsa20
        '
        Me.txtTsa20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa20.Height = 0.1496063!
        Me.txtTsa20.Left = 9.90625!
        Me.txtTsa20.Name = "txtTsa20"
        Me.txtTsa20.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa20.Text = Nothing
        Me.txtTsa20.Top = 0.5810696!
        Me.txtTsa20.Width = 0.472441!
        '
        'txtTsa21
        '
        Me.txtTsa21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsa21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsa21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsa21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsa21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsa21.Height = 0.1496063!
        Me.txtTsa21.Left = 10.39583!
        Me.txtTsa21.Name = "txtTsa21"
        Me.txtTsa21.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsa21.Text = Nothing
        Me.txtTsa21.Top = 0.5810696!
        Me.txtTsa21.Width = 0.472441!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Height = 0.1496063!
        Me.TextBox22.Left = 0!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox22.Text = "Tsa"
        Me.TextBox22.Top = 0.5810696!
        Me.TextBox22.Width = 0.472441!
        '
        'txtTsb01
        '
        Me.txtTsb01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb01.Height = 0.1496063!
        Me.txtTsb01.Left = 0.6041667!
        Me.txtTsb01.Name = "txtTsb01"
        Me.txtTsb01.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb01.Text = Nothing
        Me.txtTsb01.Top = 0.732759!
        Me.txtTsb01.Width = 0.472441!
        '
        'txtTsb02
        '
        Me.txtTsb02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb02.Height = 0.1496063!
        Me.txtTsb02.Left = 1.09375!
        Me.txtTsb02.Name = "txtTsb02"
        Me.txtTsb02.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb02.Text = Nothing
        Me.txtTsb02.Top = 0.732759!
        Me.txtTsb02.Width = 0.472441!
        '
        'txtTsb03
        '
        Me.txtTsb03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb03.Height = 0.1496063!
        Me.txtTsb03.Left = 1.583333!
        Me.txtTsb03.Name = "txtTsb03"
        Me.txtTsb03.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb03.Text = Nothing
        Me.txtTsb03.Top = 0.732759!
        Me.txtTsb03.Width = 0.472441!
        '
        'txtTsb04
        '
        Me.txtTsb04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb04.Height = 0.1496063!
        Me.txtTsb04.Left = 2.072917!
        Me.txtTsb04.Name = "txtTsb04"
        Me.txtTsb04.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb04.Text = Nothing
        Me.txtTsb04.Top = 0.732759!
        Me.txtTsb04.Width = 0.472441!
        '
        'txtTsb05
        '
        Me.txtTsb05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb05.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb05.Height = 0.1496063!
        Me.txtTsb05.Left = 2.5625!
        Me.txtTsb05.Name = "txtTsb05"
        Me.txtTsb05.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb05.Text = Nothing
        Me.txtTsb05.Top = 0.732759!
        Me.txtTsb05.Width = 0.472441!
        '
        'txtTsb06
        '
        Me.txtTsb06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb06.Height = 0.1496063!
        Me.txtTsb06.Left = 3.052083!
        Me.txtTsb06.Name = "txtTsb06"
        Me.txtTsb06.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb06.Text = Nothing
        Me.txtTsb06.Top = 0.732759!
        Me.txtTsb06.Width = 0.472441!
        '
        'txtTsb07
        '
        Me.txtTsb07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb07.Height = 0.1496063!
        Me.txtTsb07.Left = 3.541667!
        Me.txtTsb07.Name = "txtTsb07"
        Me.txtTsb07.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb07.Text = Nothing
        Me.txtTsb07.Top = 0.732759!
        Me.txtTsb07.Width = 0.472441!
        '
        'txtTsb08
        '
        Me.txtTsb08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb08.Height = 0.1496063!
        Me.txtTsb08.Left = 4.03125!
        Me.txtTsb08.Name = "txtTsb08"
        Me.txtTsb08.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb08.Text = Nothing
        Me.txtTsb08.Top = 0.732759!
        Me.txtTsb08.Width = 0.472441!
        '
        'txtTsb09
        '
        Me.txtTsb09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb09.Height = 0.1496063!
        Me.txtTsb09.Left = 4.520833!
        Me.txtTsb09.Name = "txtTsb09"
        Me.txtTsb09.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb09.Text = Nothing
        Me.txtTsb09.Top = 0.732759!
        Me.txtTsb09.Width = 0.472441!
        '
        'txtTsb10
        '
        Me.txtTsb10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb10.Height = 0.1496063!
        Me.txtTsb10.Left = 5.010417!
        Me.txtTsb10.Name = "txtTsb10"
        Me.txtTsb10.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb10.Text = Nothing
        Me.txtTsb10.Top = 0.732759!
        Me.txtTsb10.Width = 0.472441!
        '
        'txtTsb11
        '
        Me.txtTsb11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb11.Height = 0.1496063!
        Me.txtTsb11.Left = 5.5!
        Me.txtTsb11.Name = "txtTsb11"
        Me.txtTsb11.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb11.Text = Nothing
        Me.txtTsb11.Top = 0.732759!
        Me.txtTsb11.Width = 0.472441!
        '
        'txtTsb12
        '
        Me.txtTsb12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb12.Height = 0.1496063!
        Me.txtTsb12.Left = 5.989583!
        Me.txtTsb12.Name = "txtTsb12"
        Me.txtTsb12.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb12.Text = Nothing
        Me.txtTsb12.Top = 0.732759!
        Me.txtTsb12.Width = 0.472441!
        '
        'txtTsb13
        '
        Me.txtTsb13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb13.Height = 0.1496063!
        Me.txtTsb13.Left = 6.479167!
        Me.txtTsb13.Name = "txtTsb13"
        Me.txtTsb13.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb13.Text = Nothing
        Me.txtTsb13.Top = 0.732759!
        Me.txtTsb13.Width = 0.472441!
        '
        'txtTsb14
        '
        Me.txtTsb14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb14.Height = 0.1496063!
        Me.txtTsb14.Left = 6.96875!
        Me.txtTsb14.Name = "txtTsb14"
        Me.txtTsb14.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb14.Text = Nothing
        Me.txtTsb14.Top = 0.732759!
        Me.txtTsb14.Width = 0.472441!
        '
        'txtTsb15
        '
        Me.txtTsb15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb15.Height = 0.1496063!
        Me.txtTsb15.Left = 7.458333!
        Me.txtTsb15.Name = "txtTsb15"
        Me.txtTsb15.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb15.Text = Nothing
        Me.txtTsb15.Top = 0.732759!
        Me.txtTsb15.Width = 0.472441!
        '
        'txtTsb16
        '
        Me.txtTsb16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb16.Height = 0.1496063!
        Me.txtTsb16.Left = 7.947917!
        Me.txtTsb16.Name = "txtTsb16"
        Me.txtTsb16.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb16.Text = Nothing
        Me.txtTsb16.Top = 0.732759!
        Me.txtTsb16.Width = 0.472441!
        '
        'txtTsb17
        '
        Me.txtTsb17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb17.Height = 0.1496063!
        Me.txtTsb17.Left = 8.4375!
        Me.txtTsb17.Name = "txtTsb17"
        Me.txtTsb17.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb17.Text = Nothing
        Me.txtTsb17.Top = 0.732759!
        Me.txtTsb17.Width = 0.472441!
        '
        'txtTsb18
        '
        Me.txtTsb18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb18.Height = 0.1496063!
        Me.txtTsb18.Left = 8.927083!
        Me.txtTsb18.Name = "txtTsb18"
        Me.txtTsb18.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb18.Text = Nothing
        Me.txtTsb18.Top = 0.732759!
        Me.txtTsb18.Width = 0.472441!
        '
        'txtTsb19
        '
        Me.txtTsb19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb19.Height = 0.1496063!
        Me.txtTsb19.Left = 9.416667!
        Me.txtTsb19.Name = "txtTsb19"
        Me.txtTsb19.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb19.Text = Nothing
        Me.txtTsb19.Top = 0.732759!
        Me.txtTsb19.Width = 0.472441!
        '
        'txtTsb20
        '
        Me.txtTsb20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb20.Height = 0.1496063!
        Me.txtTsb20.Left = 9.90625!
        Me.txtTsb20.Name = "txtTsb20"
        Me.txtTsb20.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb20.Text = Nothing
        Me.txtTsb20.Top = 0.732759!
        Me.txtTsb20.Width = 0.472441!
        '
        'txtTsb21
        '
        Me.txtTsb21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTsb21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTsb21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTsb21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTsb21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTsb21.Height = 0.1496063!
        Me.txtTsb21.Left = 10.39583!
        Me.txtTsb21.Name = "txtTsb21"
        Me.txtTsb21.Style = "ddo-char-set: 1; text-align: center; font-size: 8pt; white-space: nowrap; "
        Me.txtTsb21.Text = Nothing
        Me.txtTsb21.Top = 0.732759!
        Me.txtTsb21.Width = 0.472441!
        '
        'TextBox44
        '
        Me.TextBox44.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox44.Border.LeftColor = System.Drawing.Color.Black
    End Sub
End Class
