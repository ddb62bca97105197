Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtH20
        '
        Me.txtH20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtH20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtH20.Border.RightColor = System.Drawing.Color.Black
        Me.txtH20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtH20.Border.TopColor = System.Drawing.Color.Black
        Me.txtH20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtH21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtH21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtH21.Border.RightColor = System.Drawing.Color.Black
        Me.txtH21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtH21.Border.TopColor = System.Drawing.Color.Black
        Me.txtH21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI01.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI01.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI02.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI02.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI03.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI03.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI04.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI04.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI05.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI05.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI06.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI06.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI07.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI07.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI08.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI08.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI09.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI09.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI10.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI10.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI11.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI11.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI12.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI12.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI13.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI13.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI14.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI14.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI15.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI15.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI16.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI16.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI17.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI17.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI18.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI18.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI19.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI19.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI20.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI20.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.txtFI21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI21.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtFI21.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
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
        Me.TextBox74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.TextBox74.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.TextBox74.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.TextBox74.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.TextBox74.Height = 0.1496063!
        Me.TextBox74.Left = 0!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox74.Text = "φ"
        Me.TextBox74.Top = 1.242388!
        Me.TextBox74.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Border.BottomColor = System.Drawing.Color.Black
        Me.Line2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.Line2.Border.LeftColor = System.Drawing.Color.Black
        Me.Line2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.Line2.Border.RightColor = System.Drawing.Color.Black
        Me.Line2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.Line2.Border.TopColor = System.Drawing.Color.Black
        Me.Line2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.1458333!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.1458333!
        Me.Line2.Y2 = 0.1458333!
        '
        'txtTNo01
        '
        Me.txtTNo01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo01.Text = Nothing
        Me.txtTNo01.Top = 0.1689633!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo02.Text = Nothing
        Me.txtTNo02.Top = 0.1689633!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo03.Text = Nothing
        Me.txtTNo03.Top = 0.1689633!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo04.Text = Nothing
        Me.txtTNo04.Top = 0.1689633!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo05.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo05.Text = Nothing
        Me.txtTNo05.Top = 0.1689633!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo06.Text = Nothing
        Me.txtTNo06.Top = 0.1689633!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541667!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo07.Text = Nothing
        Me.txtTNo07.Top = 0.1689633!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo08.Text = Nothing
        Me.txtTNo08.Top = 0.1689633!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo09.Text = Nothing
        Me.txtTNo09.Top = 0.1689633!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010417!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo10.Text = Nothing
        Me.txtTNo10.Top = 0.1689633!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo11.Text = Nothing
        Me.txtTNo11.Top = 0.1689633!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo12.Text = Nothing
        Me.txtTNo12.Top = 0.1689633!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479167!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo13.Text = Nothing
        Me.txtTNo13.Top = 0.1689633!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo14.Text = Nothing
        Me.txtTNo14.Top = 0.1689633!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo15.Text = Nothing
        Me.txtTNo15.Top = 0.1689633!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.NoBorder
        Me.txtTNo16.Border.LeftColor = System.Drawing.Color.Black
    End Sub
End Class
