Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtDip01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip01.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip01.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip01.Height = 0.1496063!
        Me.txtDip01.Left = 0.8437502!
        Me.txtDip01.Name = "txtDip01"
        Me.txtDip01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip01.Text = Nothing
        Me.txtDip01.Top = 1.023565!
        Me.txtDip01.Width = 0.472441!
        '
        'txtDip02
        '
        Me.txtDip02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip02.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip02.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip02.Height = 0.1496063!
        Me.txtDip02.Left = 1.333333!
        Me.txtDip02.Name = "txtDip02"
        Me.txtDip02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip02.Text = Nothing
        Me.txtDip02.Top = 1.023565!
        Me.txtDip02.Width = 0.472441!
        '
        'txtDip03
        '
        Me.txtDip03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip03.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip03.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip03.Height = 0.1496063!
        Me.txtDip03.Left = 1.822916!
        Me.txtDip03.Name = "txtDip03"
        Me.txtDip03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip03.Text = Nothing
        Me.txtDip03.Top = 1.023565!
        Me.txtDip03.Width = 0.472441!
        '
        'txtDip04
        '
        Me.txtDip04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip04.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip04.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip04.Height = 0.1496063!
        Me.txtDip04.Left = 2.3125!
        Me.txtDip04.Name = "txtDip04"
        Me.txtDip04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip04.Text = Nothing
        Me.txtDip04.Top = 1.023565!
        Me.txtDip04.Width = 0.472441!
        '
        'txtDip05
        '
        Me.txtDip05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip05.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip05.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip05.Height = 0.1496063!
        Me.txtDip05.Left = 2.802083!
        Me.txtDip05.Name = "txtDip05"
        Me.txtDip05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip05.Text = Nothing
        Me.txtDip05.Top = 1.023565!
        Me.txtDip05.Width = 0.472441!
        '
        'txtDip06
        '
        Me.txtDip06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip06.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip06.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip06.Height = 0.1496063!
        Me.txtDip06.Left = 3.291666!
        Me.txtDip06.Name = "txtDip06"
        Me.txtDip06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip06.Text = Nothing
        Me.txtDip06.Top = 1.023565!
        Me.txtDip06.Width = 0.472441!
        '
        'txtDip07
        '
        Me.txtDip07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip07.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip07.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip07.Height = 0.1496063!
        Me.txtDip07.Left = 3.78125!
        Me.txtDip07.Name = "txtDip07"
        Me.txtDip07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip07.Text = Nothing
        Me.txtDip07.Top = 1.023565!
        Me.txtDip07.Width = 0.472441!
        '
        'txtDip08
        '
        Me.txtDip08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip08.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip08.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip08.Height = 0.1496063!
        Me.txtDip08.Left = 4.270833!
        Me.txtDip08.Name = "txtDip08"
        Me.txtDip08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip08.Text = Nothing
        Me.txtDip08.Top = 1.023565!
        Me.txtDip08.Width = 0.472441!
        '
        'txtDip09
        '
        Me.txtDip09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip09.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip09.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip09.Height = 0.1496063!
        Me.txtDip09.Left = 4.760416!
        Me.txtDip09.Name = "txtDip09"
        Me.txtDip09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip09.Text = Nothing
        Me.txtDip09.Top = 1.023565!
        Me.txtDip09.Width = 0.472441!
        '
        'txtDip10
        '
        Me.txtDip10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip10.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip10.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip10.Height = 0.1496063!
        Me.txtDip10.Left = 5.25!
        Me.txtDip10.Name = "txtDip10"
        Me.txtDip10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip10.Text = Nothing
        Me.txtDip10.Top = 1.023565!
        Me.txtDip10.Width = 0.472441!
        '
        'txtDip11
        '
        Me.txtDip11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip11.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip11.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip11.Height = 0.1496063!
        Me.txtDip11.Left = 5.739583!
        Me.txtDip11.Name = "txtDip11"
        Me.txtDip11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip11.Text = Nothing
        Me.txtDip11.Top = 1.023565!
        Me.txtDip11.Width = 0.472441!
        '
        'txtDip12
        '
        Me.txtDip12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip12.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip12.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip12.Height = 0.1496063!
        Me.txtDip12.Left = 6.229167!
        Me.txtDip12.Name = "txtDip12"
        Me.txtDip12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip12.Text = Nothing
        Me.txtDip12.Top = 1.023565!
        Me.txtDip12.Width = 0.472441!
        '
        'txtDip13
        '
        Me.txtDip13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip13.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip13.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip13.Height = 0.1496063!
        Me.txtDip13.Left = 6.71875!
        Me.txtDip13.Name = "txtDip13"
        Me.txtDip13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip13.Text = Nothing
        Me.txtDip13.Top = 1.023565!
        Me.txtDip13.Width = 0.472441!
        '
        'txtDip14
        '
        Me.txtDip14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip14.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip14.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip14.Height = 0.1496063!
        Me.txtDip14.Left = 7.208333!
        Me.txtDip14.Name = "txtDip14"
        Me.txtDip14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip14.Text = Nothing
        Me.txtDip14.Top = 1.023565!
        Me.txtDip14.Width = 0.472441!
        '
        'txtDip15
        '
        Me.txtDip15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Height = 0.1496063!
        Me.txtDip15.Left = 7.697917!
        Me.txtDip15.Name = "txtDip15"
        Me.txtDip15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip15.Text = Nothing
        Me.txtDip15.Top = 1.023565!
        Me.txtDip15.Width = 0.472441!
        '
        'txtDip16
        '
        Me.txtDip16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Height = 0.1496063!
        Me.txtDip16.Left = 8.1875!
        Me.txtDip16.Name = "txtDip16"
        Me.txtDip16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip16.Text = Nothing
        Me.txtDip16.Top = 1.023565!
        Me.txtDip16.Width = 0.472441!
        '
        'txtDip17
        '
        Me.txtDip17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Height = 0.1496063!
        Me.txtDip17.Left = 8.677085!
        Me.txtDip17.Name = "txtDip17"
        Me.txtDip17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip17.Text = Nothing
        Me.txtDip17.Top = 1.023565!
        Me.txtDip17.Width = 0.472441!
        '
        'txtDip18
        '
        Me.txtDip18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Height = 0.1496063!
        Me.txtDip18.Left = 9.166668!
        Me.txtDip18.Name = "txtDip18"
        Me.txtDip18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip18.Text = Nothing
        Me.txtDip18.Top = 1.023565!
        Me.txtDip18.Width = 0.472441!
        '
        'txtDip19
        '
        Me.txtDip19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Height = 0.1496063!
        Me.txtDip19.Left = 9.656251!
        Me.txtDip19.Name = "txtDip19"
        Me.txtDip19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip19.Text = Nothing
        Me.txtDip19.Top = 1.023565!
        Me.txtDip19.Width = 0.472441!
        '
        'txtDip20
        '
        Me.txtDip20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Height = 0.1496063!
        Me.txtDip20.Left = 10.14583!
        Me.txtDip20.Name = "txtDip20"
        Me.txtDip20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtDip20.Text = Nothing
        Me.txtDip20.Top = 1.023565!
        Me.txtDip20.Width = 0.472441!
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
        Me.TextBox66.Text = "DIP"
        Me.TextBox66.Top = 1.023565!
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
        Me.Line8.Top = 1.327084!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 1.327084!
        Me.Line8.Y2 = 1.327084!
        '
        'txtR01
        '
        Me.txtR01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR01.Border.RightColor = System.Drawing.Color.Black
        Me.txtR01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR01.Border.TopColor = System.Drawing.Color.Black
        Me.txtR01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR01.Height = 0.1496063!
        Me.txtR01.Left = 0.6041667!
        Me.txtR01.Name = "txtR01"
        Me.txtR01.Style = "text-align: center; white-space: nowrap; "
        Me.txtR01.Text = Nothing
        Me.txtR01.Top = 1.165699!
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
        Me.txtR02.Top = 1.165699!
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
        Me.txtR03.Top = 1.165699!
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
        Me.txtR04.Top = 1.165699!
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
        Me.txtR05.Top = 1.165699!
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
        Me.txtR06.Top = 1.165699!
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
        Me.txtR07.Top = 1.165699!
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
        Me.txtR08.Top = 1.165699!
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
        Me.txtR09.Top = 1.165699!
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
        Me.txtR10.Top = 1.165699!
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
        Me.txtR11.Top = 1.165699!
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
        Me.txtR12.Top = 1.165699!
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
        Me.txtR13.Top = 1.165699!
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
        Me.txtR14.Top = 1.165699!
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
        Me.txtR15.Left = 7.458334!
        Me.txtR15.Name = "txtR15"
        Me.txtR15.Style = "text-align: center; white-space: nowrap; "
        Me.txtR15.Text = Nothing
        Me.txtR15.Top = 1.165699!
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
        Me.txtR16.Top = 1.165699!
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
        Me.txtR17.Top = 1.165699!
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

    End Sub

End Class
