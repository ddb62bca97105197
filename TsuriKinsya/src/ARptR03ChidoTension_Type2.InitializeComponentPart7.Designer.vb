Partial Public Class ARptR03ChidoTension_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtTo25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo25.Height = 0.1496063!
        Me.txtTo25.Left = 2.802083!
        Me.txtTo25.Name = "txtTo25"
        Me.txtTo25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo25.Text = Nothing
        Me.txtTo25.Top = 1.980209!
        Me.txtTo25.Width = 0.472441!
        '
        'txtTo26
        '
        Me.txtTo26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo26.Height = 0.1496063!
        Me.txtTo26.Left = 3.291666!
        Me.txtTo26.Name = "txtTo26"
        Me.txtTo26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo26.Text = Nothing
        Me.txtTo26.Top = 1.980209!
        Me.txtTo26.Width = 0.472441!
        '
        'txtTo27
        '
        Me.txtTo27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo27.Height = 0.1496063!
        Me.txtTo27.Left = 3.78125!
        Me.txtTo27.Name = "txtTo27"
        Me.txtTo27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo27.Text = Nothing
        Me.txtTo27.Top = 1.980209!
        Me.txtTo27.Width = 0.472441!
        '
        'txtTo28
        '
        Me.txtTo28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo28.Height = 0.1496063!
        Me.txtTo28.Left = 4.270833!
        Me.txtTo28.Name = "txtTo28"
        Me.txtTo28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo28.Text = Nothing
        Me.txtTo28.Top = 1.980209!
        Me.txtTo28.Width = 0.472441!
        '
        'txtTo29
        '
        Me.txtTo29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo29.Height = 0.1496063!
        Me.txtTo29.Left = 4.760416!
        Me.txtTo29.Name = "txtTo29"
        Me.txtTo29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo29.Text = Nothing
        Me.txtTo29.Top = 1.980209!
        Me.txtTo29.Width = 0.472441!
        '
        'txtTo30
        '
        Me.txtTo30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo30.Height = 0.1496063!
        Me.txtTo30.Left = 5.25!
        Me.txtTo30.Name = "txtTo30"
        Me.txtTo30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo30.Text = Nothing
        Me.txtTo30.Top = 1.980209!
        Me.txtTo30.Width = 0.472441!
        '
        'txtTo31
        '
        Me.txtTo31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo31.Height = 0.1496063!
        Me.txtTo31.Left = 5.739583!
        Me.txtTo31.Name = "txtTo31"
        Me.txtTo31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo31.Text = Nothing
        Me.txtTo31.Top = 1.980209!
        Me.txtTo31.Width = 0.472441!
        '
        'txtTo32
        '
        Me.txtTo32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo32.Height = 0.1496063!
        Me.txtTo32.Left = 6.229167!
        Me.txtTo32.Name = "txtTo32"
        Me.txtTo32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo32.Text = Nothing
        Me.txtTo32.Top = 1.980209!
        Me.txtTo32.Width = 0.472441!
        '
        'txtTo33
        '
        Me.txtTo33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo33.Height = 0.1496063!
        Me.txtTo33.Left = 6.71875!
        Me.txtTo33.Name = "txtTo33"
        Me.txtTo33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo33.Text = Nothing
        Me.txtTo33.Top = 1.980209!
        Me.txtTo33.Width = 0.472441!
        '
        'txtTo34
        '
        Me.txtTo34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo34.Height = 0.1496063!
        Me.txtTo34.Left = 7.208333!
        Me.txtTo34.Name = "txtTo34"
        Me.txtTo34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo34.Text = Nothing
        Me.txtTo34.Top = 1.980209!
        Me.txtTo34.Width = 0.472441!
        '
        'txtTo35
        '
        Me.txtTo35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo35.Height = 0.1496063!
        Me.txtTo35.Left = 7.697917!
        Me.txtTo35.Name = "txtTo35"
        Me.txtTo35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo35.Text = Nothing
        Me.txtTo35.Top = 1.980209!
        Me.txtTo35.Width = 0.472441!
        '
        'txtTo36
        '
        Me.txtTo36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo36.Height = 0.1496063!
        Me.txtTo36.Left = 8.1875!
        Me.txtTo36.Name = "txtTo36"
        Me.txtTo36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo36.Text = Nothing
        Me.txtTo36.Top = 1.980209!
        Me.txtTo36.Width = 0.472441!
        '
        'txtTo37
        '
        Me.txtTo37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo37.Height = 0.1496063!
        Me.txtTo37.Left = 8.677085!
        Me.txtTo37.Name = "txtTo37"
        Me.txtTo37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo37.Text = Nothing
        Me.txtTo37.Top = 1.980209!
        Me.txtTo37.Width = 0.472441!
        '
        'txtTo38
        '
        Me.txtTo38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo38.Height = 0.1496063!
        Me.txtTo38.Left = 9.166668!
        Me.txtTo38.Name = "txtTo38"
        Me.txtTo38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo38.Text = Nothing
        Me.txtTo38.Top = 1.980209!
        Me.txtTo38.Width = 0.472441!
        '
        'txtTo39
        '
        Me.txtTo39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo39.Height = 0.1496063!
        Me.txtTo39.Left = 9.656251!
        Me.txtTo39.Name = "txtTo39"
        Me.txtTo39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo39.Text = Nothing
        Me.txtTo39.Top = 1.980209!
        Me.txtTo39.Width = 0.472441!
        '
        'txtTo40
        '
        Me.txtTo40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTo40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTo40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTo40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTo40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTo40.Height = 0.1496063!
        Me.txtTo40.Left = 10.14583!
        Me.txtTo40.Name = "txtTo40"
        Me.txtTo40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtTo40.Text = Nothing
        Me.txtTo40.Top = 1.980209!
        Me.txtTo40.Width = 0.472441!
        '
        'TextBox100
        '
        Me.TextBox100.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox100.Height = 0.1496063!
        Me.TextBox100.Left = 0!
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.TextBox100.Text = "To"
        Me.TextBox100.Top = 1.980209!
        Me.TextBox100.Width = 0.472441!
        '
        'txtDip21
        '
        Me.txtDip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip21.Height = 0.1496063!
        Me.txtDip21.Left = 0.8437502!
        Me.txtDip21.Name = "txtDip21"
        Me.txtDip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip21.Text = Nothing
        Me.txtDip21.Top = 2.123565!
        Me.txtDip21.Width = 0.472441!
        '
        'txtDip22
        '
        Me.txtDip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip22.Height = 0.1496063!
        Me.txtDip22.Left = 1.333333!
        Me.txtDip22.Name = "txtDip22"
        Me.txtDip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip22.Text = Nothing
        Me.txtDip22.Top = 2.123565!
        Me.txtDip22.Width = 0.472441!
        '
        'txtDip23
        '
        Me.txtDip23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip23.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip23.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip23.Height = 0.1496063!
        Me.txtDip23.Left = 1.822916!
        Me.txtDip23.Name = "txtDip23"
        Me.txtDip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip23.Text = Nothing
        Me.txtDip23.Top = 2.123565!
        Me.txtDip23.Width = 0.472441!
        '
        'txtDip24
        '
        Me.txtDip24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip24.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip24.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip24.Height = 0.1496063!
        Me.txtDip24.Left = 2.3125!
        Me.txtDip24.Name = "txtDip24"
        Me.txtDip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip24.Text = Nothing
        Me.txtDip24.Top = 2.123565!
        Me.txtDip24.Width = 0.472441!
        '
        'txtDip25
        '
        Me.txtDip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Height = 0.1496063!
        Me.txtDip25.Left = 2.802083!
        Me.txtDip25.Name = "txtDip25"
        Me.txtDip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip25.Text = Nothing
        Me.txtDip25.Top = 2.123565!
        Me.txtDip25.Width = 0.472441!
        '
        'txtDip26
        '
        Me.txtDip26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip26.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip26.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip26.Height = 0.1496063!
        Me.txtDip26.Left = 3.291666!
        Me.txtDip26.Name = "txtDip26"
        Me.txtDip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip26.Text = Nothing
        Me.txtDip26.Top = 2.123565!
        Me.txtDip26.Width = 0.472441!
        '
        'txtDip27
        '
        Me.txtDip27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip27.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip27.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip27.Height = 0.1496063!
        Me.txtDip27.Left = 3.78125!
        Me.txtDip27.Name = "txtDip27"
        Me.txtDip27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip27.Text = Nothing
        Me.txtDip27.Top = 2.123565!
        Me.txtDip27.Width = 0.472441!
        '
        'txtDip28
        '
        Me.txtDip28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip28.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip28.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip28.Height = 0.1496063!
        Me.txtDip28.Left = 4.270833!
        Me.txtDip28.Name = "txtDip28"
        Me.txtDip28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip28.Text = Nothing
        Me.txtDip28.Top = 2.123565!
        Me.txtDip28.Width = 0.472441!
        '
        'txtDip29
        '
        Me.txtDip29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip29.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip29.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip29.Height = 0.1496063!
        Me.txtDip29.Left = 4.760416!
        Me.txtDip29.Name = "txtDip29"
        Me.txtDip29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip29.Text = Nothing
        Me.txtDip29.Top = 2.123565!
        Me.txtDip29.Width = 0.472441!
        '
        'txtDip30
        '
        Me.txtDip30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip30.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip30.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip30.Height = 0.1496063!
        Me.txtDip30.Left = 5.25!
        Me.txtDip30.Name = "txtDip30"
        Me.txtDip30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip30.Text = Nothing
        Me.txtDip30.Top = 2.123565!
        Me.txtDip30.Width = 0.472441!
        '
        'txtDip31
        '
        Me.txtDip31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip31.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip31.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip31.Height = 0.1496063!
        Me.txtDip31.Left = 5.739583!
        Me.txtDip31.Name = "txtDip31"
        Me.txtDip31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip31.Text = Nothing
        Me.txtDip31.Top = 2.123565!
        Me.txtDip31.Width = 0.472441!
        '
        'txtDip32
        '
        Me.txtDip32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip32.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip32.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip32.Height = 0.1496063!
        Me.txtDip32.Left = 6.229167!
        Me.txtDip32.Name = "txtDip32"
        Me.txtDip32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip32.Text = Nothing
        Me.txtDip32.Top = 2.123565!
        Me.txtDip32.Width = 0.472441!
        '
        'txtDip33
        '
        Me.txtDip33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip33.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip33.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip33.Height = 0.1496063!
        Me.txtDip33.Left = 6.71875!
        Me.txtDip33.Name = "txtDip33"
        Me.txtDip33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip33.Text = Nothing
        Me.txtDip33.Top = 2.123565!
        Me.txtDip33.Width = 0.472441!
        '
        'txtDip34
        '
        Me.txtDip34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip34.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip34.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip34.Height = 0.1496063!
        Me.txtDip34.Left = 7.208333!
        Me.txtDip34.Name = "txtDip34"
        Me.txtDip34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip34.Text = Nothing
        Me.txtDip34.Top = 2.123565!
        Me.txtDip34.Width = 0.472441!
        '
        'txtDip35
        '
        Me.txtDip35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip35.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip35.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip35.Height = 0.1496063!
        Me.txtDip35.Left = 7.697917!
        Me.txtDip35.Name = "txtDip35"
        Me.txtDip35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip35.Text = Nothing
        Me.txtDip35.Top = 2.123565!
        Me.txtDip35.Width = 0.472441!
        '
        'txtDip36
        '
        Me.txtDip36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip36.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip36.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip36.Height = 0.1496063!
        Me.txtDip36.Left = 8.1875!
        Me.txtDip36.Name = "txtDip36"
        Me.txtDip36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip36.Text = Nothing
        Me.txtDip36.Top = 2.123565!
        Me.txtDip36.Width = 0.472441!
        '
        'txtDip37
        '
        Me.txtDip37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip37.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip37.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip37.Height = 0.1496063!
        Me.txtDip37.Left = 8.677085!
        Me.txtDip37.Name = "txtDip37"
        Me.txtDip37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip37.Text = Nothing
        Me.txtDip37.Top = 2.123565!
        Me.txtDip37.Width = 0.472441!
        '
        'txtDip38
        '
        Me.txtDip38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip38.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip38.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip38.Height = 0.1496063!
        Me.txtDip38.Left = 9.166668!
        Me.txtDip38.Name = "txtDip38"
        Me.txtDip38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip38.Text = Nothing
        Me.txtDip38.Top = 2.123565!
        Me.txtDip38.Width = 0.472441!
        '
        'txtDip39
        '
        Me.txtDip39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip39.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip39.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip39.Height = 0.1496063!
        Me.txtDip39.Left = 9.656251!
        Me.txtDip39.Name = "txtDip39"
        Me.txtDip39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip39.Text = Nothing
        Me.txtDip39.Top = 2.123565!
        Me.txtDip39.Width = 0.472441!
        '
        'txtDip40
        '
        Me.txtDip40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip40.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip40.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip40.Height = 0.1496063!
        Me.txtDip40.Left = 10.14583!
        Me.txtDip40.Name = "txtDip40"
        Me.txtDip40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.txtDip40.Text = Nothing
        Me.txtDip40.Top = 2.123565!
        Me.txtDip40.Width = 0.472441!
        '
        'TextBox121
        '
        Me.TextBox121.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox121.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox121.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox121.Height = 0.1496063!
        Me.TextBox121.Left = 0!
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; " & _
            ""
        Me.TextBox121.Text = "DIP"
        Me.TextBox121.Top = 2.123565!
        Me.TextBox121.Width = 0.472441!
        '
        'Line11
        '
        Me.Line11.Border.BottomColor = System.Drawing.Color.Black
        Me.Line11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.LeftColor = System.Drawing.Color.Black
        Me.Line11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.RightColor = System.Drawing.Color.Black
        Me.Line11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.TopColor = System.Drawing.Color.Black
        Me.Line11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Height = 0!
        Me.Line11.Left = 0!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
    End Sub
End Class
