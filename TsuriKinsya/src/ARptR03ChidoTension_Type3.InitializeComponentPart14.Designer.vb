Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region "ActiveReport デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'txtDipMax17
        '
        Me.txtDipMax17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax17.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax17.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax17.Height = 0.1496063!
        Me.txtDipMax17.Left = 8.677085!
        Me.txtDipMax17.Name = "txtDipMax17"
        Me.txtDipMax17.Style = "text-align: center; "
        Me.txtDipMax17.Text = Nothing
        Me.txtDipMax17.Top = 0.4395833!
        Me.txtDipMax17.Width = 0.472441!
        '
        'txtDipMax18
        '
        Me.txtDipMax18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax18.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax18.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax18.Height = 0.1496063!
        Me.txtDipMax18.Left = 9.166668!
        Me.txtDipMax18.Name = "txtDipMax18"
        Me.txtDipMax18.Style = "text-align: center; "
        Me.txtDipMax18.Text = Nothing
        Me.txtDipMax18.Top = 0.4395833!
        Me.txtDipMax18.Width = 0.472441!
        '
        'txtDipMax19
        '
        Me.txtDipMax19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax19.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax19.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax19.Height = 0.1496063!
        Me.txtDipMax19.Left = 9.656251!
        Me.txtDipMax19.Name = "txtDipMax19"
        Me.txtDipMax19.Style = "text-align: center; "
        Me.txtDipMax19.Text = Nothing
        Me.txtDipMax19.Top = 0.4395833!
        Me.txtDipMax19.Width = 0.472441!
        '
        'txtDipMax20
        '
        Me.txtDipMax20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax20.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax20.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax20.Height = 0.1496063!
        Me.txtDipMax20.Left = 10.14583!
        Me.txtDipMax20.Name = "txtDipMax20"
        Me.txtDipMax20.Style = "text-align: center; "
        Me.txtDipMax20.Text = Nothing
        Me.txtDipMax20.Top = 0.4395833!
        Me.txtDipMax20.Width = 0.472441!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Height = 0.1496063!
        Me.TextBox25.Left = 0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox25.Text = "DIP(max)"
        Me.TextBox25.Top = 0.4395833!
        Me.TextBox25.Width = 0.6391076!
        '
        'Line6
        '
        Me.Line6.Border.BottomColor = System.Drawing.Color.Black
        Me.Line6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.LeftColor = System.Drawing.Color.Black
        Me.Line6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.RightColor = System.Drawing.Color.Black
        Me.Line6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.TopColor = System.Drawing.Color.Black
        Me.Line6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Height = 0!
        Me.Line6.Left = 0!
        Me.Line6.LineWeight = 3.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.7967854!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 0.7967854!
        Me.Line6.Y2 = 0.7967854!
        '
        'txtLmax01
        '
        Me.txtLmax01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax01.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax01.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax01.Height = 0.1496063!
        Me.txtLmax01.Left = 0.8437502!
        Me.txtLmax01.Name = "txtLmax01"
        Me.txtLmax01.Style = "text-align: center; "
        Me.txtLmax01.Text = Nothing
        Me.txtLmax01.Top = 0.6296427!
        Me.txtLmax01.Width = 0.472441!
        '
        'txtLmax02
        '
        Me.txtLmax02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax02.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax02.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax02.Height = 0.1496063!
        Me.txtLmax02.Left = 1.333333!
        Me.txtLmax02.Name = "txtLmax02"
        Me.txtLmax02.Style = "text-align: center; "
        Me.txtLmax02.Text = Nothing
        Me.txtLmax02.Top = 0.6296427!
        Me.txtLmax02.Width = 0.472441!
        '
        'txtLmax03
        '
        Me.txtLmax03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax03.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax03.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax03.Height = 0.1496063!
        Me.txtLmax03.Left = 1.822916!
        Me.txtLmax03.Name = "txtLmax03"
        Me.txtLmax03.Style = "text-align: center; "
        Me.txtLmax03.Text = Nothing
        Me.txtLmax03.Top = 0.6296427!
        Me.txtLmax03.Width = 0.472441!
        '
        'txtLmax04
        '
        Me.txtLmax04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax04.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax04.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax04.Height = 0.1496063!
        Me.txtLmax04.Left = 2.3125!
        Me.txtLmax04.Name = "txtLmax04"
        Me.txtLmax04.Style = "text-align: center; "
        Me.txtLmax04.Text = Nothing
        Me.txtLmax04.Top = 0.6296427!
        Me.txtLmax04.Width = 0.472441!
        '
        'txtLmax05
        '
        Me.txtLmax05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax05.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax05.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax05.Height = 0.1496063!
        Me.txtLmax05.Left = 2.802083!
        Me.txtLmax05.Name = "txtLmax05"
        Me.txtLmax05.Style = "text-align: center; "
        Me.txtLmax05.Text = Nothing
        Me.txtLmax05.Top = 0.6296427!
        Me.txtLmax05.Width = 0.472441!
        '
        'txtLmax06
        '
        Me.txtLmax06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax06.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax06.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax06.Height = 0.1496063!
        Me.txtLmax06.Left = 3.291666!
        Me.txtLmax06.Name = "txtLmax06"
        Me.txtLmax06.Style = "text-align: center; "
        Me.txtLmax06.Text = Nothing
        Me.txtLmax06.Top = 0.6296427!
        Me.txtLmax06.Width = 0.472441!
        '
        'txtLmax07
        '
        Me.txtLmax07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax07.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax07.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax07.Height = 0.1496063!
        Me.txtLmax07.Left = 3.78125!
        Me.txtLmax07.Name = "txtLmax07"
        Me.txtLmax07.Style = "text-align: center; "
        Me.txtLmax07.Text = Nothing
        Me.txtLmax07.Top = 0.6296427!
        Me.txtLmax07.Width = 0.472441!
        '
        'txtLmax08
        '
        Me.txtLmax08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax08.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax08.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax08.Height = 0.1496063!
        Me.txtLmax08.Left = 4.270833!
        Me.txtLmax08.Name = "txtLmax08"
        Me.txtLmax08.Style = "text-align: center; "
        Me.txtLmax08.Text = Nothing
        Me.txtLmax08.Top = 0.6296427!
        Me.txtLmax08.Width = 0.472441!
        '
        'txtLmax09
        '
        Me.txtLmax09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax09.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax09.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax09.Height = 0.1496063!
        Me.txtLmax09.Left = 4.760416!
        Me.txtLmax09.Name = "txtLmax09"
        Me.txtLmax09.Style = "text-align: center; "
        Me.txtLmax09.Text = Nothing
        Me.txtLmax09.Top = 0.6296427!
        Me.txtLmax09.Width = 0.472441!
        '
        'txtLmax10
        '
        Me.txtLmax10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax10.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax10.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax10.Height = 0.1496063!
        Me.txtLmax10.Left = 5.25!
        Me.txtLmax10.Name = "txtLmax10"
        Me.txtLmax10.Style = "text-align: center; "
        Me.txtLmax10.Text = Nothing
        Me.txtLmax10.Top = 0.6296427!
        Me.txtLmax10.Width = 0.472441!
        '
        'txtLmax11
        '
        Me.txtLmax11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax11.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax11.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax11.Height = 0.1496063!
        Me.txtLmax11.Left = 5.739583!
        Me.txtLmax11.Name = "txtLmax11"
        Me.txtLmax11.Style = "text-align: center; "
        Me.txtLmax11.Text = Nothing
        Me.txtLmax11.Top = 0.6296427!
        Me.txtLmax11.Width = 0.472441!
        '
        'txtLmax12
        '
        Me.txtLmax12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax12.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax12.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax12.Height = 0.1496063!
        Me.txtLmax12.Left = 6.229167!
        Me.txtLmax12.Name = "txtLmax12"
        Me.txtLmax12.Style = "text-align: center; "
        Me.txtLmax12.Text = Nothing
        Me.txtLmax12.Top = 0.6296427!
        Me.txtLmax12.Width = 0.472441!
        '
        'txtLmax13
        '
        Me.txtLmax13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax13.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax13.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax13.Height = 0.1496063!
        Me.txtLmax13.Left = 6.71875!
        Me.txtLmax13.Name = "txtLmax13"
        Me.txtLmax13.Style = "text-align: center; "
        Me.txtLmax13.Text = Nothing
        Me.txtLmax13.Top = 0.6296427!
        Me.txtLmax13.Width = 0.472441!
        '
        'txtLmax14
        '
        Me.txtLmax14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax14.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax14.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax14.Height = 0.1496063!
        Me.txtLmax14.Left = 7.208333!
        Me.txtLmax14.Name = "txtLmax14"
        Me.txtLmax14.Style = "text-align: center; "
        Me.txtLmax14.Text = Nothing
        Me.txtLmax14.Top = 0.6296427!
        Me.txtLmax14.Width = 0.472441!
        '
        'txtLmax15
        '
        Me.txtLmax15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax15.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax15.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax15.Height = 0.1496063!
        Me.txtLmax15.Left = 7.697917!
        Me.txtLmax15.Name = "txtLmax15"
        Me.txtLmax15.Style = "text-align: center; "
        Me.txtLmax15.Text = Nothing
        Me.txtLmax15.Top = 0.6296427!
        Me.txtLmax15.Width = 0.472441!
        '
        'txtLmax16
        '
        Me.txtLmax16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax16.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax16.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax16.Height = 0.1496063!
        Me.txtLmax16.Left = 8.1875!
        Me.txtLmax16.Name = "txtLmax16"
        Me.txtLmax16.Style = "text-align: center; "
        Me.txtLmax16.Text = Nothing
        Me.txtLmax16.Top = 0.6296427!
        Me.txtLmax16.Width = 0.472441!
        '
        'txtLmax17
        '
        Me.txtLmax17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax17.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax17.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax17.Height = 0.1496063!
        Me.txtLmax17.Left = 8.677085!
        Me.txtLmax17.Name = "txtLmax17"
        Me.txtLmax17.Style = "text-align: center; "
        Me.txtLmax17.Text = Nothing
        Me.txtLmax17.Top = 0.6296427!
        Me.txtLmax17.Width = 0.472441!
        '
        'txtLmax18
        '
        Me.txtLmax18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax18.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax18.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax18.Height = 0.1496063!
        Me.txtLmax18.Left = 9.166668!
        Me.txtLmax18.Name = "txtLmax18"
        Me.txtLmax18.Style = "text-align: center; "
        Me.txtLmax18.Text = Nothing
        Me.txtLmax18.Top = 0.6296427!
        Me.txtLmax18.Width = 0.472441!
        '
        'txtLmax19
        '
        Me.txtLmax19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax19.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax19.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax19.Height = 0.1496063!
        Me.txtLmax19.Left = 9.656251!
        Me.txtLmax19.Name = "txtLmax19"
        Me.txtLmax19.Style = "text-align: center; "
        Me.txtLmax19.Text = Nothing
        Me.txtLmax19.Top = 0.6296427!
        Me.txtLmax19.Width = 0.472441!
        '
        'txtLmax20
        '
        Me.txtLmax20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax20.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax20.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax20.Height = 0.1496063!
        Me.txtLmax20.Left = 10.14583!
        Me.txtLmax20.Name = "txtLmax20"
        Me.txtLmax20.Style = "text-align: center; "
        Me.txtLmax20.Text = Nothing
        Me.txtLmax20.Top = 0.6296427!
        Me.txtLmax20.Width = 0.472441!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox47.Height = 0.1496063!
        Me.TextBox47.Left = 0!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox47.Text = "L(max)"
        Me.TextBox47.Top = 0.6296427!
        Me.TextBox47.Width = 0.6391076!
        '
        'Line7
        '
        Me.Line7.Border.BottomColor = System.Drawing.Color.Black
        Me.Line7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.LeftColor = System.Drawing.Color.Black
        Me.Line7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.RightColor = System.Drawing.Color.Black
        Me.Line7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.TopColor = System.Drawing.Color.Black
        Me.Line7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Height = 0!
        Me.Line7.Left = 0!
        Me.Line7.LineWeight = 3.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.21875!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 0.21875!
        Me.Line7.Y2 = 0.21875!
        '
        'txtTNoGF01
        '
        Me.txtTNoGF01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF01.Height = 0.1574803!
        Me.txtTNoGF01.Left = 0.6041667!
        Me.txtTNoGF01.Name = "txtTNoGF01"
        Me.txtTNoGF01.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF01.Text = Nothing
        Me.txtTNoGF01.Top = 0.2418799!
        Me.txtTNoGF01.Width = 0.472441!
        '
        'txtTNoGF02
        '
        Me.txtTNoGF02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF02.Height = 0.1574803!
        Me.txtTNoGF02.Left = 1.09375!
        Me.txtTNoGF02.Name = "txtTNoGF02"
        Me.txtTNoGF02.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF02.Text = Nothing
        Me.txtTNoGF02.Top = 0.2418799!
        Me.txtTNoGF02.Width = 0.472441!
        '
        'txtTNoGF03
        '
        Me.txtTNoGF03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF03.Height = 0.1574803!
        Me.txtTNoGF03.Left = 1.583333!
        Me.txtTNoGF03.Name = "txtTNoGF03"
        Me.txtTNoGF03.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF03.Text = Nothing
        Me.txtTNoGF03.Top = 0.2418799!
        Me.txtTNoGF03.Width = 0.472441!
        '
        'txtTNoGF04
        '
        Me.txtTNoGF04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF04.Height = 0.1574803!
        Me.txtTNoGF04.Left = 2.072917!
        Me.txtTNoGF04.Name = "txtTNoGF04"
        Me.txtTNoGF04.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF04.Text = Nothing
        Me.txtTNoGF04.Top = 0.2418799!
        Me.txtTNoGF04.Width = 0.472441!
        '
        'txtTNoGF05
        '
        Me.txtTNoGF05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF05.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF05.Height = 0.1574803!
        Me.txtTNoGF05.Left = 2.5625!
        Me.txtTNoGF05.Name = "txtTNoGF05"
        Me.txtTNoGF05.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF05.Text = Nothing
        Me.txtTNoGF05.Top = 0.2418799!
        Me.txtTNoGF05.Width = 0.472441!
        '
        'txtTNoGF06
        '
        Me.txtTNoGF06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF06.Height = 0.1574803!
        Me.txtTNoGF06.Left = 3.052083!
        Me.txtTNoGF06.Name = "txtTNoGF06"
        Me.txtTNoGF06.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF06.Text = Nothing
        Me.txtTNoGF06.Top = 0.2418799!
        Me.txtTNoGF06.Width = 0.472441!
        '
        'txtTNoGF07
        '
        Me.txtTNoGF07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF07.Height = 0.1574803!
        Me.txtTNoGF07.Left = 3.541667!
        Me.txtTNoGF07.Name = "txtTNoGF07"
        Me.txtTNoGF07.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF07.Text = Nothing
        Me.txtTNoGF07.Top = 0.2418799!
        Me.txtTNoGF07.Width = 0.472441!
        '
        'txtTNoGF08
        '
        Me.txtTNoGF08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF08.Height = 0.1574803!
        Me.txtTNoGF08.Left = 4.03125!
        Me.txtTNoGF08.Name = "txtTNoGF08"
        Me.txtTNoGF08.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF08.Text = Nothing
        Me.txtTNoGF08.Top = 0.2418799!
        Me.txtTNoGF08.Width = 0.472441!
        '
        'txtTNoGF09
        '
        Me.txtTNoGF09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF09.Height = 0.1574803!
        Me.txtTNoGF09.Left = 4.520833!
        Me.txtTNoGF09.Name = "txtTNoGF09"
        Me.txtTNoGF09.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF09.Text = Nothing
        Me.txtTNoGF09.Top = 0.2418799!
        Me.txtTNoGF09.Width = 0.472441!
        '
        'txtTNoGF10
        '
        Me.txtTNoGF10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF10.Height = 0.1574803!
        Me.txtTNoGF10.Left = 5.010417!
        Me.txtTNoGF10.Name = "txtTNoGF10"
        Me.txtTNoGF10.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF10.Text = Nothing
        Me.txtTNoGF10.Top = 0.2418799!
        Me.txtTNoGF10.Width = 0.472441!
        '
        'txtTNoGF11
        '
        Me.txtTNoGF11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF11.Height = 0.1574803!
        Me.txtTNoGF11.Left = 5.5!
        Me.txtTNoGF11.Name = "txtTNoGF11"
        Me.txtTNoGF11.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF11.Text = Nothing
        Me.txtTNoGF11.Top = 0.2418799!
        Me.txtTNoGF11.Width = 0.472441!
        '
        'txtTNoGF12
        '
        Me.txtTNoGF12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

#End Region
End Class
