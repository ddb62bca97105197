Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.txtH09.Border.RightColor = System.Drawing.Color.Black
        Me.txtH09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH09.Border.TopColor = System.Drawing.Color.Black
        Me.txtH09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH09.Height = 0.1496063!
        Me.txtH09.Left = 4.520833!
        Me.txtH09.Name = "txtH09"
        Me.txtH09.Style = "text-align: center; white-space: nowrap; "
        Me.txtH09.Text = Nothing
        Me.txtH09.Top = 0.9528048!
        Me.txtH09.Width = 0.472441!
        '
        'txtH10
        '
        Me.txtH10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH10.Border.RightColor = System.Drawing.Color.Black
        Me.txtH10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH10.Border.TopColor = System.Drawing.Color.Black
        Me.txtH10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH10.Height = 0.1496063!
        Me.txtH10.Left = 5.010417!
        Me.txtH10.Name = "txtH10"
        Me.txtH10.Style = "text-align: center; white-space: nowrap; "
        Me.txtH10.Text = Nothing
        Me.txtH10.Top = 0.9528048!
        Me.txtH10.Width = 0.472441!
        '
        'txtH11
        '
        Me.txtH11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH11.Border.RightColor = System.Drawing.Color.Black
        Me.txtH11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH11.Border.TopColor = System.Drawing.Color.Black
        Me.txtH11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH11.Height = 0.1496063!
        Me.txtH11.Left = 5.5!
        Me.txtH11.Name = "txtH11"
        Me.txtH11.Style = "text-align: center; white-space: nowrap; "
        Me.txtH11.Text = Nothing
        Me.txtH11.Top = 0.9528048!
        Me.txtH11.Width = 0.472441!
        '
        'txtH12
        '
        Me.txtH12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH12.Border.RightColor = System.Drawing.Color.Black
        Me.txtH12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH12.Border.TopColor = System.Drawing.Color.Black
        Me.txtH12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH12.Height = 0.1496063!
        Me.txtH12.Left = 5.989583!
        Me.txtH12.Name = "txtH12"
        Me.txtH12.Style = "text-align: center; white-space: nowrap; "
        Me.txtH12.Text = Nothing
        Me.txtH12.Top = 0.9528048!
        Me.txtH12.Width = 0.472441!
        '
        'txtH13
        '
        Me.txtH13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH13.Border.RightColor = System.Drawing.Color.Black
        Me.txtH13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH13.Border.TopColor = System.Drawing.Color.Black
        Me.txtH13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH13.Height = 0.1496063!
        Me.txtH13.Left = 6.479167!
        Me.txtH13.Name = "txtH13"
        Me.txtH13.Style = "text-align: center; white-space: nowrap; "
        Me.txtH13.Text = Nothing
        Me.txtH13.Top = 0.9528048!
        Me.txtH13.Width = 0.472441!
        '
        'txtH14
        '
        Me.txtH14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH14.Border.RightColor = System.Drawing.Color.Black
        Me.txtH14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH14.Border.TopColor = System.Drawing.Color.Black
        Me.txtH14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH14.Height = 0.1496063!
        Me.txtH14.Left = 6.96875!
        Me.txtH14.Name = "txtH14"
        Me.txtH14.Style = "text-align: center; white-space: nowrap; "
        Me.txtH14.Text = Nothing
        Me.txtH14.Top = 0.9528048!
        Me.txtH14.Width = 0.472441!
        '
        'txtH15
        '
        Me.txtH15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH15.Border.RightColor = System.Drawing.Color.Black
        Me.txtH15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH15.Border.TopColor = System.Drawing.Color.Black
        Me.txtH15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH15.Height = 0.1496063!
        Me.txtH15.Left = 7.458334!
        Me.txtH15.Name = "txtH15"
        Me.txtH15.Style = "text-align: center; white-space: nowrap; "
        Me.txtH15.Text = Nothing
        Me.txtH15.Top = 0.9528048!
        Me.txtH15.Width = 0.472441!
        '
        'txtH16
        '
        Me.txtH16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH16.Border.RightColor = System.Drawing.Color.Black
        Me.txtH16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH16.Border.TopColor = System.Drawing.Color.Black
        Me.txtH16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH16.Height = 0.1496063!
        Me.txtH16.Left = 7.947917!
        Me.txtH16.Name = "txtH16"
        Me.txtH16.Style = "text-align: center; white-space: nowrap; "
        Me.txtH16.Text = Nothing
        Me.txtH16.Top = 0.9528048!
        Me.txtH16.Width = 0.472441!
        '
        'txtH17
        '
        Me.txtH17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH17.Border.RightColor = System.Drawing.Color.Black
        Me.txtH17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH17.Border.TopColor = System.Drawing.Color.Black
        Me.txtH17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH17.Height = 0.1496063!
        Me.txtH17.Left = 8.4375!
        Me.txtH17.Name = "txtH17"
        Me.txtH17.Style = "text-align: center; white-space: nowrap; "
        Me.txtH17.Text = Nothing
        Me.txtH17.Top = 0.9528048!
        Me.txtH17.Width = 0.472441!
        '
        'txtH18
        '
        Me.txtH18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH18.Border.RightColor = System.Drawing.Color.Black
        Me.txtH18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH18.Border.TopColor = System.Drawing.Color.Black
        Me.txtH18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH18.Height = 0.1496063!
        Me.txtH18.Left = 8.927083!
        Me.txtH18.Name = "txtH18"
        Me.txtH18.Style = "text-align: center; white-space: nowrap; "
        Me.txtH18.Text = Nothing
        Me.txtH18.Top = 0.9528048!
        Me.txtH18.Width = 0.472441!
        '
        'txtH19
        '
        Me.txtH19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH19.Border.RightColor = System.Drawing.Color.Black
        Me.txtH19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH19.Border.TopColor = System.Drawing.Color.Black
        Me.txtH19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH19.Height = 0.1496063!
        Me.txtH19.Left = 9.416667!
        Me.txtH19.Name = "txtH19"
        Me.txtH19.Style = "text-align: center; white-space: nowrap; "
        Me.txtH19.Text = Nothing
        Me.txtH19.Top = 0.9528048!
        Me.txtH19.Width = 0.472441!
        '
        'txtH20
        '
        Me.txtH20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH20.Border.RightColor = System.Drawing.Color.Black
        Me.txtH20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH20.Border.TopColor = System.Drawing.Color.Black
        Me.txtH20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH20.Height = 0.1496063!
        Me.txtH20.Left = 9.90625!
        Me.txtH20.Name = "txtH20"
        Me.txtH20.Style = "text-align: center; white-space: nowrap; "
        Me.txtH20.Text = Nothing
        Me.txtH20.Top = 0.9528048!
        Me.txtH20.Width = 0.472441!
        '
        'txtH21
        '
        Me.txtH21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH21.Border.RightColor = System.Drawing.Color.Black
        Me.txtH21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH21.Border.TopColor = System.Drawing.Color.Black
        Me.txtH21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH21.Height = 0.1496063!
        Me.txtH21.Left = 10.39583!
        Me.txtH21.Name = "txtH21"
        Me.txtH21.Style = "text-align: center; white-space: nowrap; "
        Me.txtH21.Text = Nothing
        Me.txtH21.Top = 0.9528048!
        Me.txtH21.Width = 0.472441!
        '
        'txtFI01
        '
        Me.txtFI01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI01.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI01.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI01.Height = 0.1496063!
        Me.txtFI01.Left = 0.6041667!
        Me.txtFI01.Name = "txtFI01"
        Me.txtFI01.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI01.Text = Nothing
        Me.txtFI01.Top = 1.242388!
        Me.txtFI01.Width = 0.472441!
        '
        'txtFI02
        '
        Me.txtFI02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI02.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI02.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI02.Height = 0.1496063!
        Me.txtFI02.Left = 1.09375!
        Me.txtFI02.Name = "txtFI02"
        Me.txtFI02.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI02.Text = Nothing
        Me.txtFI02.Top = 1.242388!
        Me.txtFI02.Width = 0.472441!
        '
        'txtFI03
        '
        Me.txtFI03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI03.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI03.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI03.Height = 0.1496063!
        Me.txtFI03.Left = 1.583333!
        Me.txtFI03.Name = "txtFI03"
        Me.txtFI03.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI03.Text = Nothing
        Me.txtFI03.Top = 1.242388!
        Me.txtFI03.Width = 0.472441!
        '
        'txtFI04
        '
        Me.txtFI04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI04.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI04.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI04.Height = 0.1496063!
        Me.txtFI04.Left = 2.072917!
        Me.txtFI04.Name = "txtFI04"
        Me.txtFI04.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI04.Text = Nothing
        Me.txtFI04.Top = 1.242388!
        Me.txtFI04.Width = 0.472441!
        '
        'txtFI05
        '
        Me.txtFI05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI05.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI05.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI05.Height = 0.1496063!
        Me.txtFI05.Left = 2.5625!
        Me.txtFI05.Name = "txtFI05"
        Me.txtFI05.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI05.Text = Nothing
        Me.txtFI05.Top = 1.242388!
        Me.txtFI05.Width = 0.472441!
        '
        'txtFI06
        '
        Me.txtFI06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI06.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI06.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI06.Height = 0.1496063!
        Me.txtFI06.Left = 3.052083!
        Me.txtFI06.Name = "txtFI06"
        Me.txtFI06.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI06.Text = Nothing
        Me.txtFI06.Top = 1.242388!
        Me.txtFI06.Width = 0.472441!
        '
        'txtFI07
        '
        Me.txtFI07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI07.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI07.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI07.Height = 0.1496063!
        Me.txtFI07.Left = 3.541667!
        Me.txtFI07.Name = "txtFI07"
        Me.txtFI07.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI07.Text = Nothing
        Me.txtFI07.Top = 1.242388!
        Me.txtFI07.Width = 0.472441!
        '
        'txtFI08
        '
        Me.txtFI08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI08.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI08.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI08.Height = 0.1496063!
        Me.txtFI08.Left = 4.03125!
        Me.txtFI08.Name = "txtFI08"
        Me.txtFI08.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI08.Text = Nothing
        Me.txtFI08.Top = 1.242388!
        Me.txtFI08.Width = 0.472441!
        '
        'txtFI09
        '
        Me.txtFI09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI09.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI09.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI09.Height = 0.1496063!
        Me.txtFI09.Left = 4.520833!
        Me.txtFI09.Name = "txtFI09"
        Me.txtFI09.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI09.Text = Nothing
        Me.txtFI09.Top = 1.242388!
        Me.txtFI09.Width = 0.472441!
        '
        'txtFI10
        '
        Me.txtFI10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI10.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI10.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI10.Height = 0.1496063!
        Me.txtFI10.Left = 5.010417!
        Me.txtFI10.Name = "txtFI10"
        Me.txtFI10.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI10.Text = Nothing
        Me.txtFI10.Top = 1.242388!
        Me.txtFI10.Width = 0.472441!
        '
        'txtFI11
        '
        Me.txtFI11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI11.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI11.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI11.Height = 0.1496063!
        Me.txtFI11.Left = 5.5!
        Me.txtFI11.Name = "txtFI11"
        Me.txtFI11.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI11.Text = Nothing
        Me.txtFI11.Top = 1.242388!
        Me.txtFI11.Width = 0.472441!
        '
        'txtFI12
        '
        Me.txtFI12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI12.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI12.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI12.Height = 0.1496063!
        Me.txtFI12.Left = 5.989583!
        Me.txtFI12.Name = "txtFI12"
        Me.txtFI12.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI12.Text = Nothing
        Me.txtFI12.Top = 1.242388!
        Me.txtFI12.Width = 0.472441!
        '
        'txtFI13
        '
        Me.txtFI13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI13.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI13.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI13.Height = 0.1496063!
        Me.txtFI13.Left = 6.479167!
        Me.txtFI13.Name = "txtFI13"
        Me.txtFI13.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI13.Text = Nothing
        Me.txtFI13.Top = 1.242388!
        Me.txtFI13.Width = 0.472441!
        '
        'txtFI14
        '
        Me.txtFI14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI14.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI14.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI14.Height = 0.1496063!
        Me.txtFI14.Left = 6.96875!
        Me.txtFI14.Name = "txtFI14"
        Me.txtFI14.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI14.Text = Nothing
        Me.txtFI14.Top = 1.242388!
        Me.txtFI14.Width = 0.472441!
        '
        'txtFI15
        '
        Me.txtFI15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI15.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI15.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI15.Height = 0.1496063!
        Me.txtFI15.Left = 7.458334!
        Me.txtFI15.Name = "txtFI15"
        Me.txtFI15.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI15.Text = Nothing
        Me.txtFI15.Top = 1.242388!
        Me.txtFI15.Width = 0.472441!
        '
        'txtFI16
        '
        Me.txtFI16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI16.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI16.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI16.Height = 0.1496063!
        Me.txtFI16.Left = 7.947917!
        Me.txtFI16.Name = "txtFI16"
        Me.txtFI16.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI16.Text = Nothing
        Me.txtFI16.Top = 1.242388!
        Me.txtFI16.Width = 0.472441!
        '
        'txtFI17
        '
        Me.txtFI17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI17.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI17.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI17.Height = 0.1496063!
        Me.txtFI17.Left = 8.4375!
        Me.txtFI17.Name = "txtFI17"
        Me.txtFI17.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI17.Text = Nothing
        Me.txtFI17.Top = 1.242388!
        Me.txtFI17.Width = 0.472441!
        '
        'txtFI18
        '
        Me.txtFI18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI18.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI18.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI18.Height = 0.1496063!
        Me.txtFI18.Left = 8.927083!
        Me.txtFI18.Name = "txtFI18"
        Me.txtFI18.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI18.Text = Nothing
        Me.txtFI18.Top = 1.242388!
        Me.txtFI18.Width = 0.472441!
        '
        'txtFI19
        '
        Me.txtFI19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI19.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI19.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI19.Height = 0.1496063!
        Me.txtFI19.Left = 9.416667!
        Me.txtFI19.Name = "txtFI19"
        Me.txtFI19.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI19.Text = Nothing
        Me.txtFI19.Top = 1.242388!
        Me.txtFI19.Width = 0.472441!
        '
        'txtFI20
        '
        Me.txtFI20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI20.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI20.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI20.Height = 0.1496063!
        Me.txtFI20.Left = 9.906251!
        Me.txtFI20.Name = "txtFI20"
        Me.txtFI20.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI20.Text = Nothing
        Me.txtFI20.Top = 1.242388!
        Me.txtFI20.Width = 0.472441!
        '
        'txtFI21
        '
        Me.txtFI21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI21.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI21.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI21.Height = 0.1496063!
        Me.txtFI21.Left = 10.39583!
        Me.txtFI21.Name = "txtFI21"
        Me.txtFI21.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI21.Text = Nothing
        Me.txtFI21.Top = 1.242388!
        Me.txtFI21.Width = 0.472441!
        '
        'TextBox74
        '
        Me.TextBox74.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Height = 0.1496063!
        Me.TextBox74.Left = 0!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox74.Text = "φ"
        Me.TextBox74.Top = 1.242388!
        Me.TextBox74.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNoAll, Me.txtPageNo, Me.TextBox136})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNoAll
        '
        Me.txtPageNoAll.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.CanGrow = False
        Me.txtPageNoAll.Height = 0.1940104!
        Me.txtPageNoAll.Left = 5.551982!
        Me.txtPageNoAll.Name = "txtPageNoAll"
        Me.txtPageNoAll.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNoAll.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNoAll.Text = "PageNo"
        Me.txtPageNoAll.Top = 0.0279948!
        Me.txtPageNoAll.Width = 1.099702!
        '
        'txtPageNo
        '
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 4.249891!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: right; vertical-align: middle; "
        Me.txtPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0279948!
        Me.txtPageNo.Width = 1.099702!
        '
        'TextBox136
        '
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 5.358522!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0279948!
        Me.TextBox136.Width = 0.1994043!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtLineNameTCount, Me.txtKentouJyoutai, Me.TextBox2, Me.txtExplain1, Me.txtExplain2, Me.txtExplain3})
        Me.GroupHeader1.Height = 0.9375!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtLineNameTCount
        '
        Me.txtLineNameTCount.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.RightColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.TopColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Height = 0.1979167!
        Me.txtLineNameTCount.Left = 0!
        Me.txtLineNameTCount.Name = "txtLineNameTCount"
        Me.txtLineNameTCount.Style = ""
        Me.txtLineNameTCount.Text = "線路名：<< @1 >>　延線鉄塔基数：@2基"
        Me.txtLineNameTCount.Top = 0.4875!
        Me.txtLineNameTCount.Width = 5.895823!
        '
        'txtKentouJyoutai
        '
        Me.txtKentouJyoutai.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.RightColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.TopColor = System.Drawing.Color.Black
    End Sub

End Class
