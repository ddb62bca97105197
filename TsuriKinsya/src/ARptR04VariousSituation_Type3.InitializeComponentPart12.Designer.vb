Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport Designer で生成されたコード"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Me.txtSib54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib54.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib54.Height = 0.1496063!
        Me.txtSib54.Left = 5.989583!
        Me.txtSib54.Name = "txtSib54"
        Me.txtSib54.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib54.Text = Nothing
        Me.txtSib54.Top = 3.159631!
        Me.txtSib54.Width = 0.472441!
        '
        'txtSib55
        '
        Me.txtSib55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib55.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib55.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib55.Height = 0.1496063!
        Me.txtSib55.Left = 6.479167!
        Me.txtSib55.Name = "txtSib55"
        Me.txtSib55.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib55.Text = Nothing
        Me.txtSib55.Top = 3.159631!
        Me.txtSib55.Width = 0.472441!
        '
        'txtSib56
        '
        Me.txtSib56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib56.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib56.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib56.Height = 0.1496063!
        Me.txtSib56.Left = 6.96875!
        Me.txtSib56.Name = "txtSib56"
        Me.txtSib56.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib56.Text = Nothing
        Me.txtSib56.Top = 3.159631!
        Me.txtSib56.Width = 0.472441!
        '
        'txtSib57
        '
        Me.txtSib57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib57.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib57.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib57.Height = 0.1496063!
        Me.txtSib57.Left = 7.458333!
        Me.txtSib57.Name = "txtSib57"
        Me.txtSib57.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib57.Text = Nothing
        Me.txtSib57.Top = 3.159631!
        Me.txtSib57.Width = 0.472441!
        '
        'txtSib58
        '
        Me.txtSib58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib58.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib58.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib58.Height = 0.1496063!
        Me.txtSib58.Left = 7.947917!
        Me.txtSib58.Name = "txtSib58"
        Me.txtSib58.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib58.Text = Nothing
        Me.txtSib58.Top = 3.159631!
        Me.txtSib58.Width = 0.472441!
        '
        'txtSib59
        '
        Me.txtSib59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib59.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib59.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib59.Height = 0.1496063!
        Me.txtSib59.Left = 8.4375!
        Me.txtSib59.Name = "txtSib59"
        Me.txtSib59.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib59.Text = Nothing
        Me.txtSib59.Top = 3.159631!
        Me.txtSib59.Width = 0.472441!
        '
        'txtSib60
        '
        Me.txtSib60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib60.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib60.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib60.Height = 0.1496063!
        Me.txtSib60.Left = 8.927083!
        Me.txtSib60.Name = "txtSib60"
        Me.txtSib60.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib60.Text = Nothing
        Me.txtSib60.Top = 3.159631!
        Me.txtSib60.Width = 0.472441!
        '
        'txtSib61
        '
        Me.txtSib61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib61.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib61.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib61.Height = 0.1496063!
        Me.txtSib61.Left = 9.416667!
        Me.txtSib61.Name = "txtSib61"
        Me.txtSib61.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib61.Text = Nothing
        Me.txtSib61.Top = 3.159631!
        Me.txtSib61.Width = 0.472441!
        '
        'txtSib62
        '
        Me.txtSib62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib62.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib62.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib62.Height = 0.1496063!
        Me.txtSib62.Left = 9.90625!
        Me.txtSib62.Name = "txtSib62"
        Me.txtSib62.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib62.Text = Nothing
        Me.txtSib62.Top = 3.159631!
        Me.txtSib62.Width = 0.472441!
        '
        'txtSib63
        '
        Me.txtSib63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSib63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSib63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib63.Border.RightColor = System.Drawing.Color.Black
        Me.txtSib63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib63.Border.TopColor = System.Drawing.Color.Black
        Me.txtSib63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSib63.Height = 0.1496063!
        Me.txtSib63.Left = 10.39583!
        Me.txtSib63.Name = "txtSib63"
        Me.txtSib63.Style = "text-align: center; white-space: nowrap; "
        Me.txtSib63.Text = Nothing
        Me.txtSib63.Top = 3.159631!
        Me.txtSib63.Width = 0.472441!
        '
        'TextBox62
        '
        Me.TextBox62.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox62.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox62.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox62.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox62.Height = 0.1496063!
        Me.TextBox62.Left = 0!
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox62.Text = "(θb)"
        Me.TextBox62.Top = 3.159631!
        Me.TextBox62.Width = 0.472441!
        '
        'TextBox63
        '
        Me.TextBox63.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox63.Height = 0.1496063!
        Me.TextBox63.Left = 0!
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.TextBox63.Text = "V"
        Me.TextBox63.Top = 3.307079!
        Me.TextBox63.Width = 0.472441!
        '
        'TextBox64
        '
        Me.TextBox64.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox64.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox64.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox64.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox64.Height = 0.1496063!
        Me.TextBox64.Left = 0!
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap; "
        Me.TextBox64.Text = "H"
        Me.TextBox64.Top = 3.450437!
        Me.TextBox64.Width = 0.472441!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineWeight = 2.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 3.89979!
        Me.Line16.Width = 10.90158!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 10.90158!
        Me.Line16.Y1 = 3.89979!
        Me.Line16.Y2 = 3.89979!
        '
        'txtP43
        '
        Me.txtP43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP43.Border.RightColor = System.Drawing.Color.Black
        Me.txtP43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP43.Border.TopColor = System.Drawing.Color.Black
        Me.txtP43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP43.Height = 0.1496063!
        Me.txtP43.Left = 0.6041667!
        Me.txtP43.Name = "txtP43"
        Me.txtP43.Style = "text-align: center; white-space: nowrap; "
        Me.txtP43.Text = Nothing
        Me.txtP43.Top = 3.592571!
        Me.txtP43.Width = 0.472441!
        '
        'txtP44
        '
        Me.txtP44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP44.Border.RightColor = System.Drawing.Color.Black
        Me.txtP44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP44.Border.TopColor = System.Drawing.Color.Black
        Me.txtP44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP44.Height = 0.1496063!
        Me.txtP44.Left = 1.09375!
        Me.txtP44.Name = "txtP44"
        Me.txtP44.Style = "text-align: center; white-space: nowrap; "
        Me.txtP44.Text = Nothing
        Me.txtP44.Top = 3.592571!
        Me.txtP44.Width = 0.472441!
        '
        'txtP45
        '
        Me.txtP45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP45.Border.RightColor = System.Drawing.Color.Black
        Me.txtP45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP45.Border.TopColor = System.Drawing.Color.Black
        Me.txtP45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP45.Height = 0.1496063!
        Me.txtP45.Left = 1.583333!
        Me.txtP45.Name = "txtP45"
        Me.txtP45.Style = "text-align: center; white-space: nowrap; "
        Me.txtP45.Text = Nothing
        Me.txtP45.Top = 3.592571!
        Me.txtP45.Width = 0.472441!
        '
        'txtP46
        '
        Me.txtP46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP46.Border.RightColor = System.Drawing.Color.Black
        Me.txtP46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP46.Border.TopColor = System.Drawing.Color.Black
        Me.txtP46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP46.Height = 0.1496063!
        Me.txtP46.Left = 2.072917!
        Me.txtP46.Name = "txtP46"
        Me.txtP46.Style = "text-align: center; white-space: nowrap; "
        Me.txtP46.Text = Nothing
        Me.txtP46.Top = 3.592571!
        Me.txtP46.Width = 0.472441!
        '
        'txtP47
        '
        Me.txtP47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP47.Border.RightColor = System.Drawing.Color.Black
        Me.txtP47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP47.Border.TopColor = System.Drawing.Color.Black
        Me.txtP47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP47.Height = 0.1496063!
        Me.txtP47.Left = 2.5625!
        Me.txtP47.Name = "txtP47"
        Me.txtP47.Style = "text-align: center; white-space: nowrap; "
        Me.txtP47.Text = Nothing
        Me.txtP47.Top = 3.592571!
        Me.txtP47.Width = 0.472441!
        '
        'txtP48
        '
        Me.txtP48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP48.Border.RightColor = System.Drawing.Color.Black
        Me.txtP48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP48.Border.TopColor = System.Drawing.Color.Black
        Me.txtP48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP48.Height = 0.1496063!
        Me.txtP48.Left = 3.052083!
        Me.txtP48.Name = "txtP48"
        Me.txtP48.Style = "text-align: center; white-space: nowrap; "
        Me.txtP48.Text = Nothing
        Me.txtP48.Top = 3.592571!
        Me.txtP48.Width = 0.472441!
        '
        'txtP49
        '
        Me.txtP49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP49.Border.RightColor = System.Drawing.Color.Black
        Me.txtP49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP49.Border.TopColor = System.Drawing.Color.Black
        Me.txtP49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP49.Height = 0.1496063!
        Me.txtP49.Left = 3.541667!
        Me.txtP49.Name = "txtP49"
        Me.txtP49.Style = "text-align: center; white-space: nowrap; "
        Me.txtP49.Text = Nothing
        Me.txtP49.Top = 3.592571!
        Me.txtP49.Width = 0.472441!
        '
        'txtP50
        '
        Me.txtP50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP50.Border.RightColor = System.Drawing.Color.Black
        Me.txtP50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP50.Border.TopColor = System.Drawing.Color.Black
        Me.txtP50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP50.Height = 0.1496063!
        Me.txtP50.Left = 4.03125!
        Me.txtP50.Name = "txtP50"
        Me.txtP50.Style = "text-align: center; white-space: nowrap; "
        Me.txtP50.Text = Nothing
        Me.txtP50.Top = 3.592571!
        Me.txtP50.Width = 0.472441!
        '
        'txtP51
        '
        Me.txtP51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP51.Border.RightColor = System.Drawing.Color.Black
        Me.txtP51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP51.Border.TopColor = System.Drawing.Color.Black
        Me.txtP51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP51.Height = 0.1496063!
        Me.txtP51.Left = 4.520833!
        Me.txtP51.Name = "txtP51"
        Me.txtP51.Style = "text-align: center; white-space: nowrap; "
        Me.txtP51.Text = Nothing
        Me.txtP51.Top = 3.592571!
        Me.txtP51.Width = 0.472441!
        '
        'txtP52
        '
        Me.txtP52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP52.Border.RightColor = System.Drawing.Color.Black
        Me.txtP52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP52.Border.TopColor = System.Drawing.Color.Black
        Me.txtP52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP52.Height = 0.1496063!
        Me.txtP52.Left = 5.010417!
        Me.txtP52.Name = "txtP52"
        Me.txtP52.Style = "text-align: center; white-space: nowrap; "
        Me.txtP52.Text = Nothing
        Me.txtP52.Top = 3.592571!
        Me.txtP52.Width = 0.472441!
        '
        'txtP53
        '
        Me.txtP53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP53.Border.RightColor = System.Drawing.Color.Black
        Me.txtP53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP53.Border.TopColor = System.Drawing.Color.Black
        Me.txtP53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP53.Height = 0.1496063!
        Me.txtP53.Left = 5.5!
        Me.txtP53.Name = "txtP53"
        Me.txtP53.Style = "text-align: center; white-space: nowrap; "
        Me.txtP53.Text = Nothing
        Me.txtP53.Top = 3.592571!
        Me.txtP53.Width = 0.472441!
        '
        'txtP54
        '
        Me.txtP54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP54.Border.RightColor = System.Drawing.Color.Black
        Me.txtP54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP54.Border.TopColor = System.Drawing.Color.Black
        Me.txtP54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP54.Height = 0.1496063!
        Me.txtP54.Left = 5.989583!
        Me.txtP54.Name = "txtP54"
        Me.txtP54.Style = "text-align: center; white-space: nowrap; "
        Me.txtP54.Text = Nothing
        Me.txtP54.Top = 3.592571!
        Me.txtP54.Width = 0.472441!
        '
        'txtP55
        '
        Me.txtP55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP55.Border.RightColor = System.Drawing.Color.Black
        Me.txtP55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP55.Border.TopColor = System.Drawing.Color.Black
        Me.txtP55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP55.Height = 0.1496063!
        Me.txtP55.Left = 6.479167!
        Me.txtP55.Name = "txtP55"
        Me.txtP55.Style = "text-align: center; white-space: nowrap; "
        Me.txtP55.Text = Nothing
        Me.txtP55.Top = 3.592571!
        Me.txtP55.Width = 0.472441!
        '
        'txtP56
        '
        Me.txtP56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP56.Border.RightColor = System.Drawing.Color.Black
        Me.txtP56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP56.Border.TopColor = System.Drawing.Color.Black
        Me.txtP56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP56.Height = 0.1496063!
        Me.txtP56.Left = 6.96875!
        Me.txtP56.Name = "txtP56"
        Me.txtP56.Style = "text-align: center; white-space: nowrap; "
        Me.txtP56.Text = Nothing
        Me.txtP56.Top = 3.592571!
        Me.txtP56.Width = 0.472441!
        '
        'txtP57
        '
        Me.txtP57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP57.Border.RightColor = System.Drawing.Color.Black
        Me.txtP57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP57.Border.TopColor = System.Drawing.Color.Black
        Me.txtP57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP57.Height = 0.1496063!
        Me.txtP57.Left = 7.458334!
        Me.txtP57.Name = "txtP57"
        Me.txtP57.Style = "text-align: center; white-space: nowrap; "
        Me.txtP57.Text = Nothing
        Me.txtP57.Top = 3.592571!
        Me.txtP57.Width = 0.472441!
        '
        'txtP58
        '
        Me.txtP58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP58.Border.RightColor = System.Drawing.Color.Black
        Me.txtP58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP58.Border.TopColor = System.Drawing.Color.Black
        Me.txtP58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP58.Height = 0.1496063!
        Me.txtP58.Left = 7.947917!
        Me.txtP58.Name = "txtP58"
        Me.txtP58.Style = "text-align: center; white-space: nowrap; "
        Me.txtP58.Text = Nothing
        Me.txtP58.Top = 3.592571!
        Me.txtP58.Width = 0.472441!
        '
        'txtP59
        '
        Me.txtP59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP59.Border.RightColor = System.Drawing.Color.Black
        Me.txtP59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP59.Border.TopColor = System.Drawing.Color.Black
        Me.txtP59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP59.Height = 0.1496063!
        Me.txtP59.Left = 8.4375!
        Me.txtP59.Name = "txtP59"
        Me.txtP59.Style = "text-align: center; white-space: nowrap; "
        Me.txtP59.Text = Nothing
        Me.txtP59.Top = 3.592571!
        Me.txtP59.Width = 0.472441!
        '
        'txtP60
        '
        Me.txtP60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP60.Border.RightColor = System.Drawing.Color.Black
        Me.txtP60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP60.Border.TopColor = System.Drawing.Color.Black
        Me.txtP60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP60.Height = 0.1496063!
        Me.txtP60.Left = 8.927083!
        Me.txtP60.Name = "txtP60"
        Me.txtP60.Style = "text-align: center; white-space: nowrap; "
        Me.txtP60.Text = Nothing
        Me.txtP60.Top = 3.592571!
        Me.txtP60.Width = 0.472441!
        '
        'txtP61
        '
        Me.txtP61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP61.Border.RightColor = System.Drawing.Color.Black
        Me.txtP61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP61.Border.TopColor = System.Drawing.Color.Black
        Me.txtP61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP61.Height = 0.1496063!
        Me.txtP61.Left = 9.416667!
        Me.txtP61.Name = "txtP61"
        Me.txtP61.Style = "text-align: center; white-space: nowrap; "
        Me.txtP61.Text = Nothing
        Me.txtP61.Top = 3.592571!
        Me.txtP61.Width = 0.472441!
        '
        'txtP62
        '
        Me.txtP62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP62.Border.RightColor = System.Drawing.Color.Black
        Me.txtP62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP62.Border.TopColor = System.Drawing.Color.Black
        Me.txtP62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP62.Height = 0.1496063!
        Me.txtP62.Left = 9.906252!
        Me.txtP62.Name = "txtP62"
        Me.txtP62.Style = "text-align: center; white-space: nowrap; "
        Me.txtP62.Text = Nothing
        Me.txtP62.Top = 3.592571!
        Me.txtP62.Width = 0.472441!
        '
        'txtP63
        '
        Me.txtP63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtP63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtP63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP63.Border.RightColor = System.Drawing.Color.Black
        Me.txtP63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP63.Border.TopColor = System.Drawing.Color.Black
        Me.txtP63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtP63.Height = 0.1496063!
        Me.txtP63.Left = 10.39583!
        Me.txtP63.Name = "txtP63"
        Me.txtP63.Style = "text-align: center; white-space: nowrap; "
        Me.txtP63.Text = Nothing
        Me.txtP63.Top = 3.592571!
        Me.txtP63.Width = 0.472441!
        '
        'TextBox90
        '
        Me.TextBox90.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox90.Height = 0.1496063!
        Me.TextBox90.Left = 0!
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox90.Text = "P"
        Me.TextBox90.Top = 3.592571!
        Me.TextBox90.Width = 0.472441!
        '
        'txtV43
        '
        Me.txtV43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.RightColor = System.Drawing.Color.Black
        Me.txtV43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.TopColor = System.Drawing.Color.Black
        Me.txtV43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Height = 0.1496063!
        Me.txtV43.Left = 0.6041667!
        Me.txtV43.Name = "txtV43"
        Me.txtV43.Style = "text-align: center; white-space: nowrap; "
        Me.txtV43.Text = Nothing
        Me.txtV43.Top = 3.300903!
        Me.txtV43.Width = 0.472441!
        '
        'txtV44
        '
        Me.txtV44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.RightColor = System.Drawing.Color.Black
        Me.txtV44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.TopColor = System.Drawing.Color.Black
        Me.txtV44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Height = 0.1496063!
        Me.txtV44.Left = 1.09375!
        Me.txtV44.Name = "txtV44"
        Me.txtV44.Style = "text-align: center; white-space: nowrap; "
        Me.txtV44.Text = Nothing
        Me.txtV44.Top = 3.300903!
        Me.txtV44.Width = 0.472441!
        '
        'txtV45
        '
        Me.txtV45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.RightColor = System.Drawing.Color.Black
        Me.txtV45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.TopColor = System.Drawing.Color.Black
        Me.txtV45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Height = 0.1496063!
        Me.txtV45.Left = 1.583333!
        Me.txtV45.Name = "txtV45"
        Me.txtV45.Style = "text-align: center; white-space: nowrap; "
        Me.txtV45.Text = Nothing
        Me.txtV45.Top = 3.300903!
        Me.txtV45.Width = 0.472441!
        '
        'txtV46
        '
        Me.txtV46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.RightColor = System.Drawing.Color.Black
        Me.txtV46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.TopColor = System.Drawing.Color.Black
        Me.txtV46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Height = 0.1496063!
        Me.txtV46.Left = 2.072917!
        Me.txtV46.Name = "txtV46"
        Me.txtV46.Style = "text-align: center; white-space: nowrap; "
        Me.txtV46.Text = Nothing
        Me.txtV46.Top = 3.300903!
        Me.txtV46.Width = 0.472441!
        '
        'txtV47
        '
        Me.txtV47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.RightColor = System.Drawing.Color.Black
        Me.txtV47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.TopColor = System.Drawing.Color.Black
        Me.txtV47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Height = 0.1496063!
        Me.txtV47.Left = 2.5625!
        Me.txtV47.Name = "txtV47"
        Me.txtV47.Style = "text-align: center; white-space: nowrap; "
        Me.txtV47.Text = Nothing
    End Sub
#End Region

End Class
