Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'ActiveReports デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtSia18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia18.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia18.Height = 0.1496063!
        Me.txtSia18.Left = 8.927083!
        Me.txtSia18.Name = "txtSia18"
        Me.txtSia18.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia18.Text = Nothing
        Me.txtSia18.Top = 0.508153!
        Me.txtSia18.Width = 0.472441!
        '
        'txtSia19
        '
        Me.txtSia19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia19.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia19.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia19.Height = 0.1496063!
        Me.txtSia19.Left = 9.416667!
        Me.txtSia19.Name = "txtSia19"
        Me.txtSia19.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia19.Text = Nothing
        Me.txtSia19.Top = 0.508153!
        Me.txtSia19.Width = 0.472441!
        '
        'txtSia20
        '
        Me.txtSia20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia20.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia20.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia20.Height = 0.1496063!
        Me.txtSia20.Left = 9.90625!
        Me.txtSia20.Name = "txtSia20"
        Me.txtSia20.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia20.Text = Nothing
        Me.txtSia20.Top = 0.508153!
        Me.txtSia20.Width = 0.472441!
        '
        'txtSia21
        '
        Me.txtSia21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSia21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSia21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia21.Border.RightColor = System.Drawing.Color.Black
        Me.txtSia21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia21.Border.TopColor = System.Drawing.Color.Black
        Me.txtSia21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSia21.Height = 0.1496063!
        Me.txtSia21.Left = 10.39583!
        Me.txtSia21.Name = "txtSia21"
        Me.txtSia21.Style = "text-align: center; white-space: nowrap; "
        Me.txtSia21.Text = Nothing
        Me.txtSia21.Top = 0.508153!
        Me.txtSia21.Width = 0.472441!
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
        Me.TextBox22.Text = "θa"
        Me.TextBox22.Top = 0.508153!
        Me.TextBox22.Width = 0.472441!
        '
        'txtSib01
        '
        Me.txtSib01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib01.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib01.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib01.Height = 0.1496063!
        Me.txtSib01.Left = 0.6041667!
        Me.txtSib01.Name = "txtSib01"
        Me.txtSib01.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib01.Text = Nothing
        Me.txtSib01.Top = 0.6598423!
        Me.txtSib01.Width = 0.472441!
        '
        'txtSib02
        '
        Me.txtSib02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib02.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib02.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib02.Height = 0.1496063!
        Me.txtSib02.Left = 1.09375!
        Me.txtSib02.Name = "txtSib02"
        Me.txtSib02.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib02.Text = Nothing
        Me.txtSib02.Top = 0.6598423!
        Me.txtSib02.Width = 0.472441!
        '
        'txtSib03
        '
        Me.txtSib03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib03.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib03.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib03.Height = 0.1496063!
        Me.txtSib03.Left = 1.583333!
        Me.txtSib03.Name = "txtSib03"
        Me.txtSib03.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib03.Text = Nothing
        Me.txtSib03.Top = 0.6598423!
        Me.txtSib03.Width = 0.472441!
        '
        'txtSib04
        '
        Me.txtSib04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib04.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib04.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib04.Height = 0.1496063!
        Me.txtSib04.Left = 2.072917!
        Me.txtSib04.Name = "txtSib04"
        Me.txtSib04.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib04.Text = Nothing
        Me.txtSib04.Top = 0.6598423!
        Me.txtSib04.Width = 0.472441!
        '
        'txtSib05
        '
        Me.txtSib05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib05.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib05.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib05.Height = 0.1496063!
        Me.txtSib05.Left = 2.5625!
        Me.txtSib05.Name = "txtSib05"
        Me.txtSib05.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib05.Text = Nothing
        Me.txtSib05.Top = 0.6598423!
        Me.txtSib05.Width = 0.472441!
        '
        'txtSib06
        '
        Me.txtSib06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib06.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib06.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib06.Height = 0.1496063!
        Me.txtSib06.Left = 3.052083!
        Me.txtSib06.Name = "txtSib06"
        Me.txtSib06.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib06.Text = Nothing
        Me.txtSib06.Top = 0.6598423!
        Me.txtSib06.Width = 0.472441!
        '
        'txtSib07
        '
        Me.txtSib07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib07.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib07.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib07.Height = 0.1496063!
        Me.txtSib07.Left = 3.541667!
        Me.txtSib07.Name = "txtSib07"
        Me.txtSib07.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib07.Text = Nothing
        Me.txtSib07.Top = 0.6598423!
        Me.txtSib07.Width = 0.472441!
        '
        'txtSib08
        '
        Me.txtSib08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib08.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib08.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib08.Height = 0.1496063!
        Me.txtSib08.Left = 4.03125!
        Me.txtSib08.Name = "txtSib08"
        Me.txtSib08.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib08.Text = Nothing
        Me.txtSib08.Top = 0.6598423!
        Me.txtSib08.Width = 0.472441!
        '
        'txtSib09
        '
        Me.txtSib09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib09.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib09.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib09.Height = 0.1496063!
        Me.txtSib09.Left = 4.520833!
        Me.txtSib09.Name = "txtSib09"
        Me.txtSib09.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib09.Text = Nothing
        Me.txtSib09.Top = 0.6598423!
        Me.txtSib09.Width = 0.472441!
        '
        'txtSib10
        '
        Me.txtSib10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib10.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib10.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib10.Height = 0.1496063!
        Me.txtSib10.Left = 5.010417!
        Me.txtSib10.Name = "txtSib10"
        Me.txtSib10.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib10.Text = Nothing
        Me.txtSib10.Top = 0.6598423!
        Me.txtSib10.Width = 0.472441!
        '
        'txtSib11
        '
        Me.txtSib11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib11.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib11.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib11.Height = 0.1496063!
        Me.txtSib11.Left = 5.5!
        Me.txtSib11.Name = "txtSib11"
        Me.txtSib11.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib11.Text = Nothing
        Me.txtSib11.Top = 0.6598423!
        Me.txtSib11.Width = 0.472441!
        '
        'txtSib12
        '
        Me.txtSib12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib12.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib12.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib12.Height = 0.1496063!
        Me.txtSib12.Left = 5.989583!
        Me.txtSib12.Name = "txtSib12"
        Me.txtSib12.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib12.Text = Nothing
        Me.txtSib12.Top = 0.6598423!
        Me.txtSib12.Width = 0.472441!
        '
        'txtSib13
        '
        Me.txtSib13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib13.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib13.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib13.Height = 0.1496063!
        Me.txtSib13.Left = 6.479167!
        Me.txtSib13.Name = "txtSib13"
        Me.txtSib13.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib13.Text = Nothing
        Me.txtSib13.Top = 0.6598423!
        Me.txtSib13.Width = 0.472441!
        '
        'txtSib14
        '
        Me.txtSib14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib14.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib14.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib14.Height = 0.1496063!
        Me.txtSib14.Left = 6.96875!
        Me.txtSib14.Name = "txtSib14"
        Me.txtSib14.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib14.Text = Nothing
        Me.txtSib14.Top = 0.6598423!
        Me.txtSib14.Width = 0.472441!
        '
        'txtSib15
        '
        Me.txtSib15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib15.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib15.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib15.Height = 0.1496063!
        Me.txtSib15.Left = 7.458333!
        Me.txtSib15.Name = "txtSib15"
        Me.txtSib15.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib15.Text = Nothing
        Me.txtSib15.Top = 0.6598423!
        Me.txtSib15.Width = 0.472441!
        '
        'txtSib16
        '
        Me.txtSib16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib16.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib16.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib16.Height = 0.1496063!
        Me.txtSib16.Left = 7.947917!
        Me.txtSib16.Name = "txtSib16"
        Me.txtSib16.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib16.Text = Nothing
        Me.txtSib16.Top = 0.6598423!
        Me.txtSib16.Width = 0.472441!
        '
        'txtSib17
        '
        Me.txtSib17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib17.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib17.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib17.Height = 0.1496063!
        Me.txtSib17.Left = 8.4375!
        Me.txtSib17.Name = "txtSib17"
        Me.txtSib17.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib17.Text = Nothing
        Me.txtSib17.Top = 0.6598423!
        Me.txtSib17.Width = 0.472441!
        '
        'txtSib18
        '
        Me.txtSib18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib18.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib18.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib18.Height = 0.1496063!
        Me.txtSib18.Left = 8.927083!
        Me.txtSib18.Name = "txtSib18"
        Me.txtSib18.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib18.Text = Nothing
        Me.txtSib18.Top = 0.6598423!
        Me.txtSib18.Width = 0.472441!
        '
        'txtSib19
        '
        Me.txtSib19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib19.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib19.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib19.Height = 0.1496063!
        Me.txtSib19.Left = 9.416667!
        Me.txtSib19.Name = "txtSib19"
        Me.txtSib19.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib19.Text = Nothing
        Me.txtSib19.Top = 0.6598423!
        Me.txtSib19.Width = 0.472441!
        '
        'txtSib20
        '
        Me.txtSib20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib20.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib20.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib20.Height = 0.1496063!
        Me.txtSib20.Left = 9.90625!
        Me.txtSib20.Name = "txtSib20"
        Me.txtSib20.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib20.Text = Nothing
        Me.txtSib20.Top = 0.6598423!
        Me.txtSib20.Width = 0.472441!
        '
        'txtSib21
        '
        Me.txtSib21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib21.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib21.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib21.Height = 0.1496063!
        Me.txtSib21.Left = 10.39583!
        Me.txtSib21.Name = "txtSib21"
        Me.txtSib21.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib21.Text = Nothing
        Me.txtSib21.Top = 0.6598423!
        Me.txtSib21.Width = 0.472441!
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
        Me.TextBox44.Text = "(θb)"
        Me.TextBox44.Top = 0.6598423!
        Me.TextBox44.Width = 0.472441!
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
        Me.TextBox45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.TextBox45.Text = "V"
        Me.TextBox45.Top = 0.8072917!
        Me.TextBox45.Width = 0.472441!
        '
        'TextBox66
        '
        Me.TextBox66.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Height = 0.1496063!
        Me.TextBox66.Left = 0!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.TextBox66.Text = "H"
        Me.TextBox66.Top = 0.950648!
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
        Me.Line8.Height = 0!
        Me.Line8.Left = 0!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 1.400001!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 1.400001!
        Me.Line8.Y2 = 1.400001!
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
        Me.txtP01.Top = 1.092782!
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
        Me.txtP02.Top = 1.092782!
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
        Me.txtP03.Top = 1.092782!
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
        Me.txtP04.Top = 1.092782!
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
        Me.txtP05.Top = 1.092782!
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
        Me.txtP06.Top = 1.092782!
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
        Me.txtP07.Top = 1.092782!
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
        Me.txtP08.Top = 1.092782!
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
        Me.txtP09.Top = 1.092782!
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
        Me.txtP10.Top = 1.092782!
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
    End Sub

End Class
