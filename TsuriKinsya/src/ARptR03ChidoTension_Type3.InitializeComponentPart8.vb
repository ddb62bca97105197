Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary>
    '''このメソッドの内容をコード エディタを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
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
        Me.txtDip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.txtDip40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.TextBox121.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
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
        Me.Line11.LineWeight = 2!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 2.427085!
        Me.Line11.Width = 10.90158!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 10.90158!
        Me.Line11.Y1 = 2.427085!
        Me.Line11.Y2 = 2.427085!
        '
        'txtR22
        '
        Me.txtR22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR22.Border.RightColor = System.Drawing.Color.Black
        Me.txtR22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR22.Border.TopColor = System.Drawing.Color.Black
        Me.txtR22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR22.Height = 0.1496063!
        Me.txtR22.Left = 0.6041667!
        Me.txtR22.Name = "txtR22"
        Me.txtR22.Style = "text-align: center; white-space: nowrap; "
        Me.txtR22.Text = Nothing
        Me.txtR22.Top = 2.265699!
        Me.txtR22.Width = 0.472441!
        '
        'txtR23
        '
        Me.txtR23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR23.Border.RightColor = System.Drawing.Color.Black
        Me.txtR23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR23.Border.TopColor = System.Drawing.Color.Black
        Me.txtR23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR23.Height = 0.1496063!
        Me.txtR23.Left = 1.09375!
        Me.txtR23.Name = "txtR23"
        Me.txtR23.Style = "text-align: center; white-space: nowrap; "
        Me.txtR23.Text = Nothing
        Me.txtR23.Top = 2.265699!
        Me.txtR23.Width = 0.472441!
        '
        'txtR24
        '
        Me.txtR24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR24.Border.RightColor = System.Drawing.Color.Black
        Me.txtR24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR24.Border.TopColor = System.Drawing.Color.Black
        Me.txtR24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR24.Height = 0.1496063!
        Me.txtR24.Left = 1.583333!
        Me.txtR24.Name = "txtR24"
        Me.txtR24.Style = "text-align: center; white-space: nowrap; "
        Me.txtR24.Text = Nothing
        Me.txtR24.Top = 2.265699!
        Me.txtR24.Width = 0.472441!
        '
        'txtR25
        '
        Me.txtR25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR25.Border.RightColor = System.Drawing.Color.Black
        Me.txtR25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR25.Border.TopColor = System.Drawing.Color.Black
        Me.txtR25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR25.Height = 0.1496063!
        Me.txtR25.Left = 2.072917!
        Me.txtR25.Name = "txtR25"
        Me.txtR25.Style = "text-align: center; white-space: nowrap; "
        Me.txtR25.Text = Nothing
        Me.txtR25.Top = 2.265699!
        Me.txtR25.Width = 0.472441!
        '
        'txtR26
        '
        Me.txtR26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR26.Border.RightColor = System.Drawing.Color.Black
        Me.txtR26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR26.Border.TopColor = System.Drawing.Color.Black
        Me.txtR26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR26.Height = 0.1496063!
        Me.txtR26.Left = 2.5625!
        Me.txtR26.Name = "txtR26"
        Me.txtR26.Style = "text-align: center; white-space: nowrap; "
        Me.txtR26.Text = Nothing
        Me.txtR26.Top = 2.265699!
        Me.txtR26.Width = 0.472441!
        '
        'txtR27
        '
        Me.txtR27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR27.Border.RightColor = System.Drawing.Color.Black
        Me.txtR27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR27.Border.TopColor = System.Drawing.Color.Black
        Me.txtR27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR27.Height = 0.1496063!
        Me.txtR27.Left = 3.052083!
        Me.txtR27.Name = "txtR27"
        Me.txtR27.Style = "text-align: center; white-space: nowrap; "
        Me.txtR27.Text = Nothing
        Me.txtR27.Top = 2.265699!
        Me.txtR27.Width = 0.472441!
        '
        'txtR28
        '
        Me.txtR28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR28.Border.RightColor = System.Drawing.Color.Black
        Me.txtR28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR28.Border.TopColor = System.Drawing.Color.Black
        Me.txtR28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR28.Height = 0.1496063!
        Me.txtR28.Left = 3.541667!
        Me.txtR28.Name = "txtR28"
        Me.txtR28.Style = "text-align: center; white-space: nowrap; "
        Me.txtR28.Text = Nothing
        Me.txtR28.Top = 2.265699!
        Me.txtR28.Width = 0.472441!
        '
        'txtR29
        '
        Me.txtR29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR29.Border.RightColor = System.Drawing.Color.Black
        Me.txtR29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR29.Border.TopColor = System.Drawing.Color.Black
        Me.txtR29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR29.Height = 0.1496063!
        Me.txtR29.Left = 4.03125!
        Me.txtR29.Name = "txtR29"
        Me.txtR29.Style = "text-align: center; white-space: nowrap; "
        Me.txtR29.Text = Nothing
        Me.txtR29.Top = 2.265699!
        Me.txtR29.Width = 0.472441!
        '
        'txtR30
        '
        Me.txtR30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR30.Border.RightColor = System.Drawing.Color.Black
        Me.txtR30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR30.Border.TopColor = System.Drawing.Color.Black
        Me.txtR30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR30.Height = 0.1496063!
        Me.txtR30.Left = 4.520833!
        Me.txtR30.Name = "txtR30"
        Me.txtR30.Style = "text-align: center; white-space: nowrap; "
        Me.txtR30.Text = Nothing
        Me.txtR30.Top = 2.265699!
        Me.txtR30.Width = 0.472441!
        '
        'txtR31
        '
        Me.txtR31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR31.Border.RightColor = System.Drawing.Color.Black
        Me.txtR31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR31.Border.TopColor = System.Drawing.Color.Black
        Me.txtR31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR31.Height = 0.1496063!
        Me.txtR31.Left = 5.010417!
        Me.txtR31.Name = "txtR31"
        Me.txtR31.Style = "text-align: center; white-space: nowrap; "
        Me.txtR31.Text = Nothing
        Me.txtR31.Top = 2.265699!
        Me.txtR31.Width = 0.472441!
        '
        'txtR32
        '
        Me.txtR32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR32.Border.RightColor = System.Drawing.Color.Black
        Me.txtR32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR32.Border.TopColor = System.Drawing.Color.Black
        Me.txtR32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR32.Height = 0.1496063!
        Me.txtR32.Left = 5.5!
        Me.txtR32.Name = "txtR32"
        Me.txtR32.Style = "text-align: center; white-space: nowrap; "
        Me.txtR32.Text = Nothing
        Me.txtR32.Top = 2.265699!
        Me.txtR32.Width = 0.472441!
        '
        'txtR33
        '
        Me.txtR33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR33.Border.RightColor = System.Drawing.Color.Black
        Me.txtR33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR33.Border.TopColor = System.Drawing.Color.Black
        Me.txtR33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR33.Height = 0.1496063!
        Me.txtR33.Left = 5.989583!
        Me.txtR33.Name = "txtR33"
        Me.txtR33.Style = "text-align: center; white-space: nowrap; "
        Me.txtR33.Text = Nothing
        Me.txtR33.Top = 2.265699!
        Me.txtR33.Width = 0.472441!
        '
        'txtR34
        '
        Me.txtR34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR34.Border.RightColor = System.Drawing.Color.Black
        Me.txtR34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR34.Border.TopColor = System.Drawing.Color.Black
        Me.txtR34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR34.Height = 0.1496063!
        Me.txtR34.Left = 6.479167!
        Me.txtR34.Name = "txtR34"
        Me.txtR34.Style = "text-align: center; white-space: nowrap; "
        Me.txtR34.Text = Nothing
        Me.txtR34.Top = 2.265699!
        Me.txtR34.Width = 0.472441!
        '
        'txtR35
        '
        Me.txtR35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR35.Border.RightColor = System.Drawing.Color.Black
        Me.txtR35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR35.Border.TopColor = System.Drawing.Color.Black
        Me.txtR35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR35.Height = 0.1496063!
        Me.txtR35.Left = 6.96875!
        Me.txtR35.Name = "txtR35"
        Me.txtR35.Style = "text-align: center; white-space: nowrap; "
        Me.txtR35.Text = Nothing
        Me.txtR35.Top = 2.265699!
        Me.txtR35.Width = 0.472441!
        '
        'txtR36
        '
        Me.txtR36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR36.Border.RightColor = System.Drawing.Color.Black
        Me.txtR36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR36.Border.TopColor = System.Drawing.Color.Black
        Me.txtR36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR36.Height = 0.1496063!
        Me.txtR36.Left = 7.458334!
        Me.txtR36.Name = "txtR36"
        Me.txtR36.Style = "text-align: center; white-space: nowrap; "
        Me.txtR36.Text = Nothing
        Me.txtR36.Top = 2.265699!
        Me.txtR36.Width = 0.472441!
        '
        'txtR37
        '
        Me.txtR37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR37.Border.RightColor = System.Drawing.Color.Black
        Me.txtR37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR37.Border.TopColor = System.Drawing.Color.Black
        Me.txtR37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR37.Height = 0.1496063!
        Me.txtR37.Left = 7.947917!
        Me.txtR37.Name = "txtR37"
        Me.txtR37.Style = "text-align: center; white-space: nowrap; "
        Me.txtR37.Text = Nothing
        Me.txtR37.Top = 2.265699!
        Me.txtR37.Width = 0.472441!
        '
        'txtR38
        '
        Me.txtR38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR38.Border.RightColor = System.Drawing.Color.Black
        Me.txtR38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR38.Border.TopColor = System.Drawing.Color.Black
        Me.txtR38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR38.Height = 0.1496063!
        Me.txtR38.Left = 8.4375!
        Me.txtR38.Name = "txtR38"
        Me.txtR38.Style = "text-align: center; white-space: nowrap; "
        Me.txtR38.Text = Nothing
        Me.txtR38.Top = 2.265699!
        Me.txtR38.Width = 0.472441!
        '
        'txtR39
        '
        Me.txtR39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtR39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtR39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtR39.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
