Partial Public Class ARptR03ChidoTension_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtR01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR01.Height = 0.1496063!
        Me.txtR01.Left = 0.6041667!
        Me.txtR01.Name = "txtR01"
        Me.txtR01.Style = "text-align: center; white-space: nowrap; "
        Me.txtR01.Text = Nothing
        Me.txtR01.Top = 0.7698653!
        Me.txtR01.Width = 0.472441!
        '
        'txtR02
        '
        Me.txtR02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR02.Border.RightColor = System.Drawing.Color.Black
        Me.txtR02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR02.Border.TopColor = System.Drawing.Color.Black
        Me.txtR02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR02.Height = 0.1496063!
        Me.txtR02.Left = 1.09375!
        Me.txtR02.Name = "txtR02"
        Me.txtR02.Style = "text-align: center; white-space: nowrap; "
        Me.txtR02.Text = Nothing
        Me.txtR02.Top = 0.7698653!
        Me.txtR02.Width = 0.472441!
        '
        'txtR03
        '
        Me.txtR03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR03.Border.RightColor = System.Drawing.Color.Black
        Me.txtR03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR03.Border.TopColor = System.Drawing.Color.Black
        Me.txtR03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR03.Height = 0.1496063!
        Me.txtR03.Left = 1.583333!
        Me.txtR03.Name = "txtR03"
        Me.txtR03.Style = "text-align: center; white-space: nowrap; "
        Me.txtR03.Text = Nothing
        Me.txtR03.Top = 0.7698653!
        Me.txtR03.Width = 0.472441!
        '
        'txtR04
        '
        Me.txtR04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR04.Border.RightColor = System.Drawing.Color.Black
        Me.txtR04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR04.Border.TopColor = System.Drawing.Color.Black
        Me.txtR04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR04.Height = 0.1496063!
        Me.txtR04.Left = 2.072917!
        Me.txtR04.Name = "txtR04"
        Me.txtR04.Style = "text-align: center; white-space: nowrap; "
        Me.txtR04.Text = Nothing
        Me.txtR04.Top = 0.7698653!
        Me.txtR04.Width = 0.472441!
        '
        'txtR05
        '
        Me.txtR05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR05.Border.RightColor = System.Drawing.Color.Black
        Me.txtR05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR05.Border.TopColor = System.Drawing.Color.Black
        Me.txtR05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR05.Height = 0.1496063!
        Me.txtR05.Left = 2.5625!
        Me.txtR05.Name = "txtR05"
        Me.txtR05.Style = "text-align: center; white-space: nowrap; "
        Me.txtR05.Text = Nothing
        Me.txtR05.Top = 0.7698653!
        Me.txtR05.Width = 0.472441!
        '
        'txtR06
        '
        Me.txtR06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR06.Border.RightColor = System.Drawing.Color.Black
        Me.txtR06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR06.Border.TopColor = System.Drawing.Color.Black
        Me.txtR06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR06.Height = 0.1496063!
        Me.txtR06.Left = 3.052083!
        Me.txtR06.Name = "txtR06"
        Me.txtR06.Style = "text-align: center; white-space: nowrap; "
        Me.txtR06.Text = Nothing
        Me.txtR06.Top = 0.7698653!
        Me.txtR06.Width = 0.472441!
        '
        'txtR07
        '
        Me.txtR07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR07.Border.RightColor = System.Drawing.Color.Black
        Me.txtR07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR07.Border.TopColor = System.Drawing.Color.Black
        Me.txtR07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR07.Height = 0.1496063!
        Me.txtR07.Left = 3.541667!
        Me.txtR07.Name = "txtR07"
        Me.txtR07.Style = "text-align: center; white-space: nowrap; "
        Me.txtR07.Text = Nothing
        Me.txtR07.Top = 0.7698653!
        Me.txtR07.Width = 0.472441!
        '
        'txtR08
        '
        Me.txtR08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR08.Border.RightColor = System.Drawing.Color.Black
        Me.txtR08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR08.Border.TopColor = System.Drawing.Color.Black
        Me.txtR08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR08.Height = 0.1496063!
        Me.txtR08.Left = 4.03125!
        Me.txtR08.Name = "txtR08"
        Me.txtR08.Style = "text-align: center; white-space: nowrap; "
        Me.txtR08.Text = Nothing
        Me.txtR08.Top = 0.7698653!
        Me.txtR08.Width = 0.472441!
        '
        'txtR09
        '
        Me.txtR09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR09.Border.RightColor = System.Drawing.Color.Black
        Me.txtR09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR09.Border.TopColor = System.Drawing.Color.Black
        Me.txtR09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR09.Height = 0.1496063!
        Me.txtR09.Left = 4.520833!
        Me.txtR09.Name = "txtR09"
        Me.txtR09.Style = "text-align: center; white-space: nowrap; "
        Me.txtR09.Text = Nothing
        Me.txtR09.Top = 0.7698653!
        Me.txtR09.Width = 0.472441!
        '
        'txtR10
        '
        Me.txtR10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR10.Border.RightColor = System.Drawing.Color.Black
        Me.txtR10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR10.Border.TopColor = System.Drawing.Color.Black
        Me.txtR10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR10.Height = 0.1496063!
        Me.txtR10.Left = 5.010417!
        Me.txtR10.Name = "txtR10"
        Me.txtR10.Style = "text-align: center; white-space: nowrap; "
        Me.txtR10.Text = Nothing
        Me.txtR10.Top = 0.7698653!
        Me.txtR10.Width = 0.472441!
        '
        'txtR11
        '
        Me.txtR11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR11.Border.RightColor = System.Drawing.Color.Black
        Me.txtR11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR11.Border.TopColor = System.Drawing.Color.Black
        Me.txtR11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR11.Height = 0.1496063!
        Me.txtR11.Left = 5.5!
        Me.txtR11.Name = "txtR11"
        Me.txtR11.Style = "text-align: center; white-space: nowrap; "
        Me.txtR11.Text = Nothing
        Me.txtR11.Top = 0.7698653!
        Me.txtR11.Width = 0.472441!
        '
        'txtR12
        '
        Me.txtR12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR12.Border.RightColor = System.Drawing.Color.Black
        Me.txtR12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR12.Border.TopColor = System.Drawing.Color.Black
        Me.txtR12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR12.Height = 0.1496063!
        Me.txtR12.Left = 5.989583!
        Me.txtR12.Name = "txtR12"
        Me.txtR12.Style = "text-align: center; white-space: nowrap; "
        Me.txtR12.Text = Nothing
        Me.txtR12.Top = 0.7698653!
        Me.txtR12.Width = 0.472441!
        '
        'txtR13
        '
        Me.txtR13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR13.Border.RightColor = System.Drawing.Color.Black
        Me.txtR13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR13.Border.TopColor = System.Drawing.Color.Black
        Me.txtR13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR13.Height = 0.1496063!
        Me.txtR13.Left = 6.479167!
        Me.txtR13.Name = "txtR13"
        Me.txtR13.Style = "text-align: center; white-space: nowrap; "
        Me.txtR13.Text = Nothing
        Me.txtR13.Top = 0.7698653!
        Me.txtR13.Width = 0.472441!
        '
        'txtR14
        '
        Me.txtR14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR14.Border.RightColor = System.Drawing.Color.Black
        Me.txtR14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR14.Border.TopColor = System.Drawing.Color.Black
        Me.txtR14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR14.Height = 0.1496063!
        Me.txtR14.Left = 6.96875!
        Me.txtR14.Name = "txtR14"
        Me.txtR14.Style = "text-align: center; white-space: nowrap; "
        Me.txtR14.Text = Nothing
        Me.txtR14.Top = 0.7698653!
        Me.txtR14.Width = 0.472441!
        '
        'txtR15
        '
        Me.txtR15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR15.Border.RightColor = System.Drawing.Color.Black
        Me.txtR15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR15.Border.TopColor = System.Drawing.Color.Black
        Me.txtR15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR15.Height = 0.1496063!
        Me.txtR15.Left = 7.458333!
        Me.txtR15.Name = "txtR15"
        Me.txtR15.Style = "text-align: center; white-space: nowrap; "
        Me.txtR15.Text = Nothing
        Me.txtR15.Top = 0.7698653!
        Me.txtR15.Width = 0.472441!
        '
        'txtR16
        '
        Me.txtR16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR16.Border.RightColor = System.Drawing.Color.Black
        Me.txtR16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR16.Border.TopColor = System.Drawing.Color.Black
        Me.txtR16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR16.Height = 0.1496063!
        Me.txtR16.Left = 7.947917!
        Me.txtR16.Name = "txtR16"
        Me.txtR16.Style = "text-align: center; white-space: nowrap; "
        Me.txtR16.Text = Nothing
        Me.txtR16.Top = 0.7698653!
        Me.txtR16.Width = 0.472441!
        '
        'txtR17
        '
        Me.txtR17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR17.Border.RightColor = System.Drawing.Color.Black
        Me.txtR17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR17.Border.TopColor = System.Drawing.Color.Black
        Me.txtR17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR17.Height = 0.1496063!
        Me.txtR17.Left = 8.4375!
        Me.txtR17.Name = "txtR17"
        Me.txtR17.Style = "text-align: center; white-space: nowrap; "
        Me.txtR17.Text = Nothing
        Me.txtR17.Top = 0.7698653!
        Me.txtR17.Width = 0.472441!
        '
        'txtR18
        '
        Me.txtR18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR18.Border.RightColor = System.Drawing.Color.Black
        Me.txtR18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR18.Border.TopColor = System.Drawing.Color.Black
        Me.txtR18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR18.Height = 0.1496063!
        Me.txtR18.Left = 8.927083!
        Me.txtR18.Name = "txtR18"
        Me.txtR18.Style = "text-align: center; white-space: nowrap; "
        Me.txtR18.Text = Nothing
        Me.txtR18.Top = 0.7698653!
        Me.txtR18.Width = 0.472441!
        '
        'txtR19
        '
        Me.txtR19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR19.Border.RightColor = System.Drawing.Color.Black
        Me.txtR19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR19.Border.TopColor = System.Drawing.Color.Black
        Me.txtR19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR19.Height = 0.1496063!
        Me.txtR19.Left = 9.416667!
        Me.txtR19.Name = "txtR19"
        Me.txtR19.Style = "text-align: center; white-space: nowrap; "
        Me.txtR19.Text = Nothing
        Me.txtR19.Top = 0.7698653!
        Me.txtR19.Width = 0.472441!
        '
        'txtR20
        '
        Me.txtR20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR20.Border.RightColor = System.Drawing.Color.Black
        Me.txtR20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR20.Border.TopColor = System.Drawing.Color.Black
        Me.txtR20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR20.Height = 0.1496063!
        Me.txtR20.Left = 9.90625!
        Me.txtR20.Name = "txtR20"
        Me.txtR20.Style = "text-align: center; white-space: nowrap; "
        Me.txtR20.Text = Nothing
        Me.txtR20.Top = 0.7698653!
        Me.txtR20.Width = 0.472441!
        '
        'txtR21
        '
        Me.txtR21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR21.Border.RightColor = System.Drawing.Color.Black
        Me.txtR21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR21.Border.TopColor = System.Drawing.Color.Black
        Me.txtR21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR21.Height = 0.1496063!
        Me.txtR21.Left = 10.39583!
        Me.txtR21.Name = "txtR21"
        Me.txtR21.Style = "text-align: center; white-space: nowrap; "
        Me.txtR21.Text = Nothing
        Me.txtR21.Top = 0.7698653!
        Me.txtR21.Width = 0.472441!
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
        Me.TextBox30.Left = 0!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox30.Text = "R"
        Me.TextBox30.Top = 0.7698653!
        Me.TextBox30.Width = 0.472441!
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
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtLineNameTCount, Me.txtKentouJyoutai, Me.TextBox2, Me.txtExplain1, Me.txtExplain2, Me.txtExplain3, Me.TextBox1})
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
        Me.txtKentouJyoutai.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Height = 0.1979167!
        Me.txtKentouJyoutai.Left = 0!
        Me.txtKentouJyoutai.Name = "txtKentouJyoutai"
        Me.txtKentouJyoutai.Style = ""
        Me.txtKentouJyoutai.Text = "<< @@ 時 >>"
        Me.txtKentouJyoutai.Top = 0.06249996!
        Me.txtKentouJyoutai.Width = 8.010407!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 8.041667!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "ddo-char-set: 128; background-color: #FFC0C0; font-size: 8.25pt; "
        Me.TextBox2.Text = "※←【展開時】【延線時】【回収時】で表示が変わる"
        Me.TextBox2.Top = 0.08271816!
        Me.TextBox2.Visible = False
        Me.TextBox2.Width = 2.801099!
        '
        'txtExplain1
        '
        Me.txtExplain1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtExplain1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtExplain1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain1.Border.RightColor = System.Drawing.Color.Black
        Me.txtExplain1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain1.Border.TopColor = System.Drawing.Color.Black
        Me.txtExplain1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain1.Height = 0.1979167!
        Me.txtExplain1.Left = 5.927083!
        Me.txtExplain1.Name = "txtExplain1"
        Me.txtExplain1.Style = ""
        Me.txtExplain1.Text = "【Tsa、(Tsb)：支持点張力[@@@]　　To：水平張力[@@@]　　DIP：弛度[m]　】"
        Me.txtExplain1.Top = 0.3!
        Me.txtExplain1.Width = 4.927083!
        '
        'txtExplain2
        '
        Me.txtExplain2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtExplain2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtExplain2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain2.Border.RightColor = System.Drawing.Color.Black
        Me.txtExplain2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain2.Border.TopColor = System.Drawing.Color.Black
        Me.txtExplain2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain2.Height = 0.1979167!
        Me.txtExplain2.Left = 5.927083!
        Me.txtExplain2.Name = "txtExplain2"
        Me.txtExplain2.Style = ""
        Me.txtExplain2.Text = "【DIP(max)：最大弛度[m]　　L(max)：風速@@m/secでの最大横振れ巾[m]　】"
        Me.txtExplain2.Top = 0.5!
        Me.txtExplain2.Width = 4.927083!
        '
        'txtExplain3
        '
        Me.txtExplain3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtExplain3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtExplain3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain3.Border.RightColor = System.Drawing.Color.Black
        Me.txtExplain3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain3.Border.TopColor = System.Drawing.Color.Black
        Me.txtExplain3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain3.Height = 0.1979167!
        Me.txtExplain3.Left = 5.927083!
        Me.txtExplain3.Name = "txtExplain3"
        Me.txtExplain3.Style = ""
        Me.txtExplain3.Text = "【R：連結ロープの牽引力[@@@]　　　　　　　　　　　　　　　　　　　　 】"
        Me.txtExplain3.Top = 0.7!
        Me.txtExplain3.Width = 4.927083!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 3.09375!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "ddo-char-set: 128; background-color: #FFC0C0; font-size: 8.25pt; "
        Me.TextBox1.Text = "※【展開時】【延線時】【回収時】で表示が変わる→"
        Me.TextBox1.Top = 0.7208333!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 2.801099!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
    End Sub

End Class
