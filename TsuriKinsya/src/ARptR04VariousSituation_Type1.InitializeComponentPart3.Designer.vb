Partial Public Class ARptR04VariousSituation_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TextBox66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Height = 0.1496063!
        Me.TextBox66.Left = 0.0!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap;" & _
            " "
        Me.TextBox66.Text = "H"
        Me.TextBox66.Top = 0.6277313!
        Me.TextBox66.Width = 0.472441!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.Black
        Me.Line8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.LeftColor = System.Drawing.Color.Black
        Me.Line8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.RightColor = System.Drawing.Color.Black
        Me.Line8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.TopColor = System.Drawing.Color.Black
        Me.Line8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 1.077084!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 1.077084!
        Me.Line8.Y2 = 1.077084!
        '
        'txtP01
        '
        Me.txtP01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP01.Border.RightColor = System.Drawing.Color.Black
        Me.txtP01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP01.Border.TopColor = System.Drawing.Color.Black
        Me.txtP01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP01.Height = 0.1496063!
        Me.txtP01.Left = 0.6041667!
        Me.txtP01.Name = "txtP01"
        Me.txtP01.Style = "text-align: center; white-space: nowrap; "
        Me.txtP01.Text = Nothing
        Me.txtP01.Top = 0.7698653!
        Me.txtP01.Width = 0.472441!
        '
        'txtP02
        '
        Me.txtP02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP02.Border.RightColor = System.Drawing.Color.Black
        Me.txtP02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP02.Border.TopColor = System.Drawing.Color.Black
        Me.txtP02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP02.Height = 0.1496063!
        Me.txtP02.Left = 1.09375!
        Me.txtP02.Name = "txtP02"
        Me.txtP02.Style = "text-align: center; white-space: nowrap; "
        Me.txtP02.Text = Nothing
        Me.txtP02.Top = 0.7698653!
        Me.txtP02.Width = 0.472441!
        '
        'txtP03
        '
        Me.txtP03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP03.Border.RightColor = System.Drawing.Color.Black
        Me.txtP03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP03.Border.TopColor = System.Drawing.Color.Black
        Me.txtP03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP03.Height = 0.1496063!
        Me.txtP03.Left = 1.583333!
        Me.txtP03.Name = "txtP03"
        Me.txtP03.Style = "text-align: center; white-space: nowrap; "
        Me.txtP03.Text = Nothing
        Me.txtP03.Top = 0.7698653!
        Me.txtP03.Width = 0.472441!
        '
        'txtP04
        '
        Me.txtP04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP04.Border.RightColor = System.Drawing.Color.Black
        Me.txtP04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP04.Border.TopColor = System.Drawing.Color.Black
        Me.txtP04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP04.Height = 0.1496063!
        Me.txtP04.Left = 2.072917!
        Me.txtP04.Name = "txtP04"
        Me.txtP04.Style = "text-align: center; white-space: nowrap; "
        Me.txtP04.Text = Nothing
        Me.txtP04.Top = 0.7698653!
        Me.txtP04.Width = 0.472441!
        '
        'txtP05
        '
        Me.txtP05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP05.Border.RightColor = System.Drawing.Color.Black
        Me.txtP05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP05.Border.TopColor = System.Drawing.Color.Black
        Me.txtP05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP05.Height = 0.1496063!
        Me.txtP05.Left = 2.5625!
        Me.txtP05.Name = "txtP05"
        Me.txtP05.Style = "text-align: center; white-space: nowrap; "
        Me.txtP05.Text = Nothing
        Me.txtP05.Top = 0.7698653!
        Me.txtP05.Width = 0.472441!
        '
        'txtP06
        '
        Me.txtP06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP06.Border.RightColor = System.Drawing.Color.Black
        Me.txtP06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP06.Border.TopColor = System.Drawing.Color.Black
        Me.txtP06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP06.Height = 0.1496063!
        Me.txtP06.Left = 3.052083!
        Me.txtP06.Name = "txtP06"
        Me.txtP06.Style = "text-align: center; white-space: nowrap; "
        Me.txtP06.Text = Nothing
        Me.txtP06.Top = 0.7698653!
        Me.txtP06.Width = 0.472441!
        '
        'txtP07
        '
        Me.txtP07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP07.Border.RightColor = System.Drawing.Color.Black
        Me.txtP07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP07.Border.TopColor = System.Drawing.Color.Black
        Me.txtP07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP07.Height = 0.1496063!
        Me.txtP07.Left = 3.541667!
        Me.txtP07.Name = "txtP07"
        Me.txtP07.Style = "text-align: center; white-space: nowrap; "
        Me.txtP07.Text = Nothing
        Me.txtP07.Top = 0.7698653!
        Me.txtP07.Width = 0.472441!
        '
        'txtP08
        '
        Me.txtP08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP08.Border.RightColor = System.Drawing.Color.Black
        Me.txtP08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP08.Border.TopColor = System.Drawing.Color.Black
        Me.txtP08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP08.Height = 0.1496063!
        Me.txtP08.Left = 4.03125!
        Me.txtP08.Name = "txtP08"
        Me.txtP08.Style = "text-align: center; white-space: nowrap; "
        Me.txtP08.Text = Nothing
        Me.txtP08.Top = 0.7698653!
        Me.txtP08.Width = 0.472441!
        '
        'txtP09
        '
        Me.txtP09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP09.Border.RightColor = System.Drawing.Color.Black
        Me.txtP09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP09.Border.TopColor = System.Drawing.Color.Black
        Me.txtP09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP09.Height = 0.1496063!
        Me.txtP09.Left = 4.520833!
        Me.txtP09.Name = "txtP09"
        Me.txtP09.Style = "text-align: center; white-space: nowrap; "
        Me.txtP09.Text = Nothing
        Me.txtP09.Top = 0.7698653!
        Me.txtP09.Width = 0.472441!
        '
        'txtP10
        '
        Me.txtP10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP10.Border.RightColor = System.Drawing.Color.Black
        Me.txtP10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP10.Border.TopColor = System.Drawing.Color.Black
        Me.txtP10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP10.Height = 0.1496063!
        Me.txtP10.Left = 5.010417!
        Me.txtP10.Name = "txtP10"
        Me.txtP10.Style = "text-align: center; white-space: nowrap; "
        Me.txtP10.Text = Nothing
        Me.txtP10.Top = 0.7698653!
        Me.txtP10.Width = 0.472441!
        '
        'txtP11
        '
        Me.txtP11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP11.Border.RightColor = System.Drawing.Color.Black
        Me.txtP11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP11.Border.TopColor = System.Drawing.Color.Black
        Me.txtP11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP11.Height = 0.1496063!
        Me.txtP11.Left = 5.5!
        Me.txtP11.Name = "txtP11"
        Me.txtP11.Style = "text-align: center; white-space: nowrap; "
        Me.txtP11.Text = Nothing
        Me.txtP11.Top = 0.7698653!
        Me.txtP11.Width = 0.472441!
        '
        'txtP12
        '
        Me.txtP12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP12.Border.RightColor = System.Drawing.Color.Black
        Me.txtP12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP12.Border.TopColor = System.Drawing.Color.Black
        Me.txtP12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP12.Height = 0.1496063!
        Me.txtP12.Left = 5.989583!
        Me.txtP12.Name = "txtP12"
        Me.txtP12.Style = "text-align: center; white-space: nowrap; "
        Me.txtP12.Text = Nothing
        Me.txtP12.Top = 0.7698653!
        Me.txtP12.Width = 0.472441!
        '
        'txtP13
        '
        Me.txtP13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP13.Border.RightColor = System.Drawing.Color.Black
        Me.txtP13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP13.Border.TopColor = System.Drawing.Color.Black
        Me.txtP13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP13.Height = 0.1496063!
        Me.txtP13.Left = 6.479167!
        Me.txtP13.Name = "txtP13"
        Me.txtP13.Style = "text-align: center; white-space: nowrap; "
        Me.txtP13.Text = Nothing
        Me.txtP13.Top = 0.7698653!
        Me.txtP13.Width = 0.472441!
        '
        'txtP14
        '
        Me.txtP14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP14.Border.RightColor = System.Drawing.Color.Black
        Me.txtP14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP14.Border.TopColor = System.Drawing.Color.Black
        Me.txtP14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP14.Height = 0.1496063!
        Me.txtP14.Left = 6.96875!
        Me.txtP14.Name = "txtP14"
        Me.txtP14.Style = "text-align: center; white-space: nowrap; "
        Me.txtP14.Text = Nothing
        Me.txtP14.Top = 0.7698653!
        Me.txtP14.Width = 0.472441!
        '
        'txtP15
        '
        Me.txtP15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP15.Border.RightColor = System.Drawing.Color.Black
        Me.txtP15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP15.Border.TopColor = System.Drawing.Color.Black
        Me.txtP15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP15.Height = 0.1496063!
        Me.txtP15.Left = 7.458334!
        Me.txtP15.Name = "txtP15"
        Me.txtP15.Style = "text-align: center; white-space: nowrap; "
        Me.txtP15.Text = Nothing
        Me.txtP15.Top = 0.7698653!
        Me.txtP15.Width = 0.472441!
        '
        'txtP16
        '
        Me.txtP16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP16.Border.RightColor = System.Drawing.Color.Black
        Me.txtP16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP16.Border.TopColor = System.Drawing.Color.Black
        Me.txtP16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP16.Height = 0.1496063!
        Me.txtP16.Left = 7.947917!
        Me.txtP16.Name = "txtP16"
        Me.txtP16.Style = "text-align: center; white-space: nowrap; "
        Me.txtP16.Text = Nothing
        Me.txtP16.Top = 0.7698653!
        Me.txtP16.Width = 0.472441!
        '
        'txtP17
        '
        Me.txtP17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP17.Border.RightColor = System.Drawing.Color.Black
        Me.txtP17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP17.Border.TopColor = System.Drawing.Color.Black
        Me.txtP17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP17.Height = 0.1496063!
        Me.txtP17.Left = 8.4375!
        Me.txtP17.Name = "txtP17"
        Me.txtP17.Style = "text-align: center; white-space: nowrap; "
        Me.txtP17.Text = Nothing
        Me.txtP17.Top = 0.7698653!
        Me.txtP17.Width = 0.472441!
        '
        'txtP18
        '
        Me.txtP18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP18.Border.RightColor = System.Drawing.Color.Black
        Me.txtP18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP18.Border.TopColor = System.Drawing.Color.Black
        Me.txtP18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP18.Height = 0.1496063!
        Me.txtP18.Left = 8.927083!
        Me.txtP18.Name = "txtP18"
        Me.txtP18.Style = "text-align: center; white-space: nowrap; "
        Me.txtP18.Text = Nothing
        Me.txtP18.Top = 0.7698653!
        Me.txtP18.Width = 0.472441!
        '
        'txtP19
        '
        Me.txtP19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP19.Border.RightColor = System.Drawing.Color.Black
        Me.txtP19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP19.Border.TopColor = System.Drawing.Color.Black
        Me.txtP19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP19.Height = 0.1496063!
        Me.txtP19.Left = 9.416667!
        Me.txtP19.Name = "txtP19"
        Me.txtP19.Style = "text-align: center; white-space: nowrap; "
        Me.txtP19.Text = Nothing
        Me.txtP19.Top = 0.7698653!
        Me.txtP19.Width = 0.472441!
        '
        'txtP20
        '
        Me.txtP20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP20.Border.RightColor = System.Drawing.Color.Black
        Me.txtP20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP20.Border.TopColor = System.Drawing.Color.Black
        Me.txtP20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP20.Height = 0.1496063!
        Me.txtP20.Left = 9.906251!
        Me.txtP20.Name = "txtP20"
        Me.txtP20.Style = "text-align: center; white-space: nowrap; "
        Me.txtP20.Text = Nothing
        Me.txtP20.Top = 0.7698653!
        Me.txtP20.Width = 0.472441!
        '
        'txtP21
        '
        Me.txtP21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP21.Border.RightColor = System.Drawing.Color.Black
        Me.txtP21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP21.Border.TopColor = System.Drawing.Color.Black
        Me.txtP21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP21.Height = 0.1496063!
        Me.txtP21.Left = 10.39583!
        Me.txtP21.Name = "txtP21"
        Me.txtP21.Style = "text-align: center; white-space: nowrap; "
        Me.txtP21.Text = Nothing
        Me.txtP21.Top = 0.7698653!
        Me.txtP21.Width = 0.472441!
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox30.Height = 0.1496063!
        Me.TextBox30.Left = 0.0!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox30.Text = "P"
        Me.TextBox30.Top = 0.7698653!
        Me.TextBox30.Width = 0.472441!
        '
        'txtV01
        '
        Me.txtV01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV01.Border.RightColor = System.Drawing.Color.Black
        Me.txtV01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV01.Border.TopColor = System.Drawing.Color.Black
        Me.txtV01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV01.Height = 0.1496063!
        Me.txtV01.Left = 0.6041667!
        Me.txtV01.Name = "txtV01"
        Me.txtV01.Style = "text-align: center; white-space: nowrap; "
        Me.txtV01.Text = Nothing
        Me.txtV01.Top = 0.4781986!
        Me.txtV01.Width = 0.472441!
        '
        'txtV02
        '
        Me.txtV02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV02.Border.RightColor = System.Drawing.Color.Black
        Me.txtV02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV02.Border.TopColor = System.Drawing.Color.Black
        Me.txtV02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV02.Height = 0.1496063!
        Me.txtV02.Left = 1.09375!
        Me.txtV02.Name = "txtV02"
        Me.txtV02.Style = "text-align: center; white-space: nowrap; "
        Me.txtV02.Text = Nothing
        Me.txtV02.Top = 0.4781986!
        Me.txtV02.Width = 0.472441!
        '
        'txtV03
        '
        Me.txtV03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV03.Border.RightColor = System.Drawing.Color.Black
        Me.txtV03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV03.Border.TopColor = System.Drawing.Color.Black
        Me.txtV03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV03.Height = 0.1496063!
        Me.txtV03.Left = 1.583333!
        Me.txtV03.Name = "txtV03"
        Me.txtV03.Style = "text-align: center; white-space: nowrap; "
        Me.txtV03.Text = Nothing
        Me.txtV03.Top = 0.4781986!
        Me.txtV03.Width = 0.472441!
        '
        'txtV04
        '
        Me.txtV04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV04.Border.RightColor = System.Drawing.Color.Black
        Me.txtV04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV04.Border.TopColor = System.Drawing.Color.Black
        Me.txtV04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV04.Height = 0.1496063!
        Me.txtV04.Left = 2.072917!
        Me.txtV04.Name = "txtV04"
        Me.txtV04.Style = "text-align: center; white-space: nowrap; "
        Me.txtV04.Text = Nothing
        Me.txtV04.Top = 0.4781986!
        Me.txtV04.Width = 0.472441!
        '
        'txtV05
        '
        Me.txtV05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV05.Border.RightColor = System.Drawing.Color.Black
        Me.txtV05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV05.Border.TopColor = System.Drawing.Color.Black
        Me.txtV05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV05.Height = 0.1496063!
        Me.txtV05.Left = 2.5625!
        Me.txtV05.Name = "txtV05"
        Me.txtV05.Style = "text-align: center; white-space: nowrap; "
        Me.txtV05.Text = Nothing
        Me.txtV05.Top = 0.4781986!
        Me.txtV05.Width = 0.472441!
        '
        'txtV06
        '
        Me.txtV06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV06.Border.RightColor = System.Drawing.Color.Black
        Me.txtV06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV06.Border.TopColor = System.Drawing.Color.Black
        Me.txtV06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV06.Height = 0.1496063!
        Me.txtV06.Left = 3.052083!
        Me.txtV06.Name = "txtV06"
        Me.txtV06.Style = "text-align: center; white-space: nowrap; "
        Me.txtV06.Text = Nothing
        Me.txtV06.Top = 0.4781986!
        Me.txtV06.Width = 0.472441!
        '
        'txtV07
        '
        Me.txtV07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV07.Border.RightColor = System.Drawing.Color.Black
        Me.txtV07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV07.Border.TopColor = System.Drawing.Color.Black
        Me.txtV07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV07.Height = 0.1496063!
        Me.txtV07.Left = 3.541667!
        Me.txtV07.Name = "txtV07"
        Me.txtV07.Style = "text-align: center; white-space: nowrap; "
        Me.txtV07.Text = Nothing
        Me.txtV07.Top = 0.4781986!
        Me.txtV07.Width = 0.472441!
        '
        'txtV08
        '
        Me.txtV08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV08.Border.RightColor = System.Drawing.Color.Black
        Me.txtV08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV08.Border.TopColor = System.Drawing.Color.Black
        Me.txtV08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV08.Height = 0.1496063!
        Me.txtV08.Left = 4.03125!
        Me.txtV08.Name = "txtV08"
        Me.txtV08.Style = "text-align: center; white-space: nowrap; "
        Me.txtV08.Text = Nothing
        Me.txtV08.Top = 0.4781986!
        Me.txtV08.Width = 0.472441!
        '
        'txtV09
        '
        Me.txtV09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV09.Border.RightColor = System.Drawing.Color.Black
        Me.txtV09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV09.Border.TopColor = System.Drawing.Color.Black
        Me.txtV09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV09.Height = 0.1496063!
        Me.txtV09.Left = 4.520833!
        Me.txtV09.Name = "txtV09"
        Me.txtV09.Style = "text-align: center; white-space: nowrap; "
        Me.txtV09.Text = Nothing
        Me.txtV09.Top = 0.4781986!
        Me.txtV09.Width = 0.472441!
        '
        'txtV10
        '
        Me.txtV10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV10.Border.RightColor = System.Drawing.Color.Black
        Me.txtV10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV10.Border.TopColor = System.Drawing.Color.Black
        Me.txtV10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV10.Height = 0.1496063!
        Me.txtV10.Left = 5.010417!
        Me.txtV10.Name = "txtV10"
        Me.txtV10.Style = "text-align: center; white-space: nowrap; "
        Me.txtV10.Text = Nothing
        Me.txtV10.Top = 0.4781986!
        Me.txtV10.Width = 0.472441!
        '
        'txtV11
        '
        Me.txtV11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV11.Border.RightColor = System.Drawing.Color.Black
        Me.txtV11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV11.Border.TopColor = System.Drawing.Color.Black
        Me.txtV11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV11.Height = 0.1496063!
        Me.txtV11.Left = 5.5!
        Me.txtV11.Name = "txtV11"
        Me.txtV11.Style = "text-align: center; white-space: nowrap; "
        Me.txtV11.Text = Nothing
        Me.txtV11.Top = 0.4781986!
        Me.txtV11.Width = 0.472441!
        '
        'txtV12
        '
        Me.txtV12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV12.Border.RightColor = System.Drawing.Color.Black
        Me.txtV12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV12.Border.TopColor = System.Drawing.Color.Black
        Me.txtV12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV12.Height = 0.1496063!
        Me.txtV12.Left = 5.989583!
        Me.txtV12.Name = "txtV12"
        Me.txtV12.Style = "text-align: center; white-space: nowrap; "
        Me.txtV12.Text = Nothing
        Me.txtV12.Top = 0.4781986!
        Me.txtV12.Width = 0.472441!
        '
        'txtV13
        '
        Me.txtV13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV13.Border.RightColor = System.Drawing.Color.Black
        Me.txtV13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV13.Border.TopColor = System.Drawing.Color.Black
        Me.txtV13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV13.Height = 0.1496063!
        Me.txtV13.Left = 6.479167!
        Me.txtV13.Name = "txtV13"
        Me.txtV13.Style = "text-align: center; white-space: nowrap; "
        Me.txtV13.Text = Nothing
        Me.txtV13.Top = 0.4781986!
        Me.txtV13.Width = 0.472441!
        '
        'txtV14
        '
        Me.txtV14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV14.Border.RightColor = System.Drawing.Color.Black
        Me.txtV14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV14.Border.TopColor = System.Drawing.Color.Black
        Me.txtV14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV14.Height = 0.1496063!
        Me.txtV14.Left = 6.96875!
        Me.txtV14.Name = "txtV14"
        Me.txtV14.Style = "text-align: center; white-space: nowrap; "
        Me.txtV14.Text = Nothing
        Me.txtV14.Top = 0.4781986!
        Me.txtV14.Width = 0.472441!
        '
        'txtV15
        '
        Me.txtV15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV15.Border.RightColor = System.Drawing.Color.Black
        Me.txtV15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV15.Border.TopColor = System.Drawing.Color.Black
        Me.txtV15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV15.Height = 0.1496063!
        Me.txtV15.Left = 7.458334!
        Me.txtV15.Name = "txtV15"
        Me.txtV15.Style = "text-align: center; white-space: nowrap; "
        Me.txtV15.Text = Nothing
        Me.txtV15.Top = 0.4781986!
        Me.txtV15.Width = 0.472441!
        '
        'txtV16
        '
        Me.txtV16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV16.Border.RightColor = System.Drawing.Color.Black
        Me.txtV16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV16.Border.TopColor = System.Drawing.Color.Black
        Me.txtV16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV16.Height = 0.1496063!
        Me.txtV16.Left = 7.947917!
        Me.txtV16.Name = "txtV16"
        Me.txtV16.Style = "text-align: center; white-space: nowrap; "
        Me.txtV16.Text = Nothing
        Me.txtV16.Top = 0.4781986!
        Me.txtV16.Width = 0.472441!
        '
        'txtV17
        '
        Me.txtV17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV17.Border.RightColor = System.Drawing.Color.Black
        Me.txtV17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV17.Border.TopColor = System.Drawing.Color.Black
        Me.txtV17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV17.Height = 0.1496063!
        Me.txtV17.Left = 8.4375!
        Me.txtV17.Name = "txtV17"
        Me.txtV17.Style = "text-align: center; white-space: nowrap; "
        Me.txtV17.Text = Nothing
        Me.txtV17.Top = 0.4781986!
    End Sub

End Class
