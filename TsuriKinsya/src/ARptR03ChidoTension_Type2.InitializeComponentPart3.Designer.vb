Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
		Me.TextBox44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox44.Border.RightColor = System.Drawing.Color.Black
		Me.TextBox44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox44.Border.TopColor = System.Drawing.Color.Black
		Me.TextBox44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox44.Height = 0.1496063!
		Me.TextBox44.Left = 0!
		Me.TextBox44.Name = "TextBox44"
		Me.TextBox44.Style = "text-align: center; white-space: nowrap; "
		Me.TextBox44.Text = "(Tsb)"
		Me.TextBox44.Top = 0.732759!
		Me.TextBox44.Width = 0.472441!
		'
		'txtTo01
		'
		Me.txtTo01.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo01.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo01.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo01.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo01.Height = 0.1496063!
		Me.txtTo01.Left = 0.8437502!
		Me.txtTo01.Name = "txtTo01"
		Me.txtTo01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
		Me.txtTo01.Text = Nothing
		Me.txtTo01.Top = 0.8802083!
		Me.txtTo01.Width = 0.472441!
		'
		'txtTo02
		'
		Me.txtTo02.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo02.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo02.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo02.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo02.Height = 0.1496063!
		Me.txtTo02.Left = 1.333333!
		Me.txtTo02.Name = "txtTo02"
		Me.txtTo02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo02.Text = Nothing
		Me.txtTo02.Top = 0.8802083!
		Me.txtTo02.Width = 0.472441!
		'
		'txtTo03
		'
		Me.txtTo03.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo03.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo03.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo03.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo03.Height = 0.1496063!
		Me.txtTo03.Left = 1.822916!
		Me.txtTo03.Name = "txtTo03"
		Me.txtTo03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo03.Text = Nothing
		Me.txtTo03.Top = 0.8802083!
		Me.txtTo03.Width = 0.472441!
		'
		'txtTo04
		'
		Me.txtTo04.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo04.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo04.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo04.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo04.Height = 0.1496063!
		Me.txtTo04.Left = 2.3125!
		Me.txtTo04.Name = "txtTo04"
		Me.txtTo04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo04.Text = Nothing
		Me.txtTo04.Top = 0.8802083!
		Me.txtTo04.Width = 0.472441!
		'
		'txtTo05
		'
		Me.txtTo05.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo05.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo05.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo05.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo05.Height = 0.1496063!
		Me.txtTo05.Left = 2.802083!
		Me.txtTo05.Name = "txtTo05"
		Me.txtTo05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo05.Text = Nothing
		Me.txtTo05.Top = 0.8802083!
		Me.txtTo05.Width = 0.472441!
		'
		'txtTo06
		'
		Me.txtTo06.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo06.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo06.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo06.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo06.Height = 0.1496063!
		Me.txtTo06.Left = 3.291666!
		Me.txtTo06.Name = "txtTo06"
		Me.txtTo06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo06.Text = Nothing
		Me.txtTo06.Top = 0.8802083!
		Me.txtTo06.Width = 0.472441!
		'
		'txtTo07
		'
		Me.txtTo07.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo07.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo07.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo07.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo07.Height = 0.1496063!
		Me.txtTo07.Left = 3.78125!
		Me.txtTo07.Name = "txtTo07"
		Me.txtTo07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo07.Text = Nothing
		Me.txtTo07.Top = 0.8802083!
		Me.txtTo07.Width = 0.472441!
		'
		'txtTo08
		'
		Me.txtTo08.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo08.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo08.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo08.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo08.Height = 0.1496063!
		Me.txtTo08.Left = 4.270833!
		Me.txtTo08.Name = "txtTo08"
		Me.txtTo08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo08.Text = Nothing
		Me.txtTo08.Top = 0.8802083!
		Me.txtTo08.Width = 0.472441!
		'
		'txtTo09
		'
		Me.txtTo09.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo09.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo09.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo09.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo09.Height = 0.1496063!
		Me.txtTo09.Left = 4.760416!
		Me.txtTo09.Name = "txtTo09"
		Me.txtTo09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo09.Text = Nothing
		Me.txtTo09.Top = 0.8802083!
		Me.txtTo09.Width = 0.472441!
		'
		'txtTo10
		'
		Me.txtTo10.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo10.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo10.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo10.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo10.Height = 0.1496063!
		Me.txtTo10.Left = 5.25!
		Me.txtTo10.Name = "txtTo10"
		Me.txtTo10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo10.Text = Nothing
		Me.txtTo10.Top = 0.8802083!
		Me.txtTo10.Width = 0.472441!
		'
		'txtTo11
		'
		Me.txtTo11.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo11.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo11.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo11.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo11.Height = 0.1496063!
		Me.txtTo11.Left = 5.739583!
		Me.txtTo11.Name = "txtTo11"
		Me.txtTo11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo11.Text = Nothing
		Me.txtTo11.Top = 0.8802083!
		Me.txtTo11.Width = 0.472441!
		'
		'txtTo12
		'
		Me.txtTo12.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo12.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo12.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo12.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo12.Height = 0.1496063!
		Me.txtTo12.Left = 6.229167!
		Me.txtTo12.Name = "txtTo12"
		Me.txtTo12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo12.Text = Nothing
		Me.txtTo12.Top = 0.8802083!
		Me.txtTo12.Width = 0.472441!
		'
		'txtTo13
		'
		Me.txtTo13.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo13.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo13.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo13.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo13.Height = 0.1496063!
		Me.txtTo13.Left = 6.71875!
		Me.txtTo13.Name = "txtTo13"
		Me.txtTo13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo13.Text = Nothing
		Me.txtTo13.Top = 0.8802083!
		Me.txtTo13.Width = 0.472441!
		'
		'txtTo14
		'
		Me.txtTo14.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo14.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo14.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo14.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo14.Height = 0.1496063!
		Me.txtTo14.Left = 7.208333!
		Me.txtTo14.Name = "txtTo14"
		Me.txtTo14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo14.Text = Nothing
		Me.txtTo14.Top = 0.8802083!
		Me.txtTo14.Width = 0.472441!
		'
		'txtTo15
		'
		Me.txtTo15.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo15.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo15.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo15.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo15.Height = 0.1496063!
		Me.txtTo15.Left = 7.697917!
		Me.txtTo15.Name = "txtTo15"
		Me.txtTo15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo15.Text = Nothing
		Me.txtTo15.Top = 0.8802083!
		Me.txtTo15.Width = 0.472441!
		'
		'txtTo16
		'
		Me.txtTo16.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo16.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo16.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo16.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo16.Height = 0.1496063!
		Me.txtTo16.Left = 8.1875!
		Me.txtTo16.Name = "txtTo16"
		Me.txtTo16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo16.Text = Nothing
		Me.txtTo16.Top = 0.8802083!
		Me.txtTo16.Width = 0.472441!
		'
		'txtTo17
		'
		Me.txtTo17.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo17.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo17.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo17.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo17.Height = 0.1496063!
		Me.txtTo17.Left = 8.677085!
		Me.txtTo17.Name = "txtTo17"
		Me.txtTo17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo17.Text = Nothing
		Me.txtTo17.Top = 0.8802083!
		Me.txtTo17.Width = 0.472441!
		'
		'txtTo18
		'
		Me.txtTo18.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo18.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo18.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo18.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo18.Height = 0.1496063!
		Me.txtTo18.Left = 9.166668!
		Me.txtTo18.Name = "txtTo18"
		Me.txtTo18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo18.Text = Nothing
		Me.txtTo18.Top = 0.8802083!
		Me.txtTo18.Width = 0.472441!
		'
		'txtTo19
		'
		Me.txtTo19.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo19.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo19.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo19.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo19.Height = 0.1496063!
		Me.txtTo19.Left = 9.656251!
		Me.txtTo19.Name = "txtTo19"
		Me.txtTo19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo19.Text = Nothing
		Me.txtTo19.Top = 0.8802083!
		Me.txtTo19.Width = 0.472441!
		'
		'txtTo20
		'
		Me.txtTo20.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTo20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo20.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTo20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo20.Border.RightColor = System.Drawing.Color.Black
		Me.txtTo20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo20.Border.TopColor = System.Drawing.Color.Black
		Me.txtTo20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTo20.Height = 0.1496063!
		Me.txtTo20.Left = 10.14583!
		Me.txtTo20.Name = "txtTo20"
		Me.txtTo20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.txtTo20.Text = Nothing
		Me.txtTo20.Top = 0.8802083!
		Me.txtTo20.Width = 0.472441!
		'
		'TextBox45
		'
		Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
		Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
		Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
		Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
		Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox45.Height = 0.1496063!
		Me.TextBox45.Left = 0!
		Me.TextBox45.Name = "TextBox45"
		Me.TextBox45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowr" & _
			"ap; "
		Me.TextBox45.Text = "To"
		Me.TextBox45.Top = 0.8802083!
		Me.TextBox45.Width = 0.472441!
		'
		'txtDip01
		'
		Me.txtDip01.Border.BottomColor = System.Drawing.Color.Black
		Me.txtDip01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtDip01.Border.LeftColor = System.Drawing.Color.Black
	End Sub

End Class
