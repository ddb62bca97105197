Partial Public Class ARptR05HukaKeisuu_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtHK42.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK42.Height = 0.1496063!
        Me.txtHK42.Left = 1.333333!
        Me.txtHK42.Name = "txtHK42"
        Me.txtHK42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK42.Text = Nothing
        Me.txtHK42.Top = 1.40895!
        Me.txtHK42.Width = 0.472441!
        '
        'txtHK43
        '
        Me.txtHK43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK43.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK43.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK43.Height = 0.1496063!
        Me.txtHK43.Left = 1.822916!
        Me.txtHK43.Name = "txtHK43"
        Me.txtHK43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK43.Text = Nothing
        Me.txtHK43.Top = 1.40895!
        Me.txtHK43.Width = 0.472441!
        '
        'txtHK44
        '
        Me.txtHK44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK44.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK44.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK44.Height = 0.1496063!
        Me.txtHK44.Left = 2.3125!
        Me.txtHK44.Name = "txtHK44"
        Me.txtHK44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK44.Text = Nothing
        Me.txtHK44.Top = 1.40895!
        Me.txtHK44.Width = 0.472441!
        '
        'txtHK45
        '
        Me.txtHK45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK45.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK45.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK45.Height = 0.1496063!
        Me.txtHK45.Left = 2.802083!
        Me.txtHK45.Name = "txtHK45"
        Me.txtHK45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK45.Text = Nothing
        Me.txtHK45.Top = 1.40895!
        Me.txtHK45.Width = 0.472441!
        '
        'txtHK46
        '
        Me.txtHK46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK46.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK46.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK46.Height = 0.1496063!
        Me.txtHK46.Left = 3.291666!
        Me.txtHK46.Name = "txtHK46"
        Me.txtHK46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK46.Text = Nothing
        Me.txtHK46.Top = 1.40895!
        Me.txtHK46.Width = 0.472441!
        '
        'txtHK47
        '
        Me.txtHK47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK47.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK47.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK47.Height = 0.1496063!
        Me.txtHK47.Left = 3.78125!
        Me.txtHK47.Name = "txtHK47"
        Me.txtHK47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK47.Text = Nothing
        Me.txtHK47.Top = 1.40895!
        Me.txtHK47.Width = 0.472441!
        '
        'txtHK48
        '
        Me.txtHK48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK48.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK48.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK48.Height = 0.1496063!
        Me.txtHK48.Left = 4.270833!
        Me.txtHK48.Name = "txtHK48"
        Me.txtHK48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK48.Text = Nothing
        Me.txtHK48.Top = 1.40895!
        Me.txtHK48.Width = 0.472441!
        '
        'txtHK49
        '
        Me.txtHK49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK49.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK49.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK49.Height = 0.1496063!
        Me.txtHK49.Left = 4.760416!
        Me.txtHK49.Name = "txtHK49"
        Me.txtHK49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK49.Text = Nothing
        Me.txtHK49.Top = 1.40895!
        Me.txtHK49.Width = 0.472441!
        '
        'txtHK50
        '
        Me.txtHK50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK50.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK50.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK50.Height = 0.1496063!
        Me.txtHK50.Left = 5.25!
        Me.txtHK50.Name = "txtHK50"
        Me.txtHK50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK50.Text = Nothing
        Me.txtHK50.Top = 1.40895!
        Me.txtHK50.Width = 0.472441!
        '
        'txtHK51
        '
        Me.txtHK51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK51.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK51.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK51.Height = 0.1496063!
        Me.txtHK51.Left = 5.739583!
        Me.txtHK51.Name = "txtHK51"
        Me.txtHK51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK51.Text = Nothing
        Me.txtHK51.Top = 1.40895!
        Me.txtHK51.Width = 0.472441!
        '
        'txtHK52
        '
        Me.txtHK52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK52.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK52.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK52.Height = 0.1496063!
        Me.txtHK52.Left = 6.229167!
        Me.txtHK52.Name = "txtHK52"
        Me.txtHK52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK52.Text = Nothing
        Me.txtHK52.Top = 1.40895!
        Me.txtHK52.Width = 0.472441!
        '
        'txtHK53
        '
        Me.txtHK53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK53.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK53.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK53.Height = 0.1496063!
        Me.txtHK53.Left = 6.71875!
        Me.txtHK53.Name = "txtHK53"
        Me.txtHK53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK53.Text = Nothing
        Me.txtHK53.Top = 1.40895!
        Me.txtHK53.Width = 0.472441!
        '
        'txtHK54
        '
        Me.txtHK54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK54.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK54.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK54.Height = 0.1496063!
        Me.txtHK54.Left = 7.208333!
        Me.txtHK54.Name = "txtHK54"
        Me.txtHK54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK54.Text = Nothing
        Me.txtHK54.Top = 1.40895!
        Me.txtHK54.Width = 0.472441!
        '
        'txtHK55
        '
        Me.txtHK55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK55.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK55.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK55.Height = 0.1496063!
        Me.txtHK55.Left = 7.697917!
        Me.txtHK55.Name = "txtHK55"
        Me.txtHK55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK55.Text = Nothing
        Me.txtHK55.Top = 1.40895!
        Me.txtHK55.Width = 0.472441!
        '
        'txtHK56
        '
        Me.txtHK56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK56.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK56.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK56.Height = 0.1496063!
        Me.txtHK56.Left = 8.1875!
        Me.txtHK56.Name = "txtHK56"
        Me.txtHK56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK56.Text = Nothing
        Me.txtHK56.Top = 1.40895!
        Me.txtHK56.Width = 0.472441!
        '
        'txtHK57
        '
        Me.txtHK57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK57.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK57.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK57.Height = 0.1496063!
        Me.txtHK57.Left = 8.677085!
        Me.txtHK57.Name = "txtHK57"
        Me.txtHK57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK57.Text = Nothing
        Me.txtHK57.Top = 1.40895!
        Me.txtHK57.Width = 0.472441!
        '
        'txtHK58
        '
        Me.txtHK58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK58.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK58.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK58.Height = 0.1496063!
        Me.txtHK58.Left = 9.166668!
        Me.txtHK58.Name = "txtHK58"
        Me.txtHK58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK58.Text = Nothing
        Me.txtHK58.Top = 1.40895!
        Me.txtHK58.Width = 0.472441!
        '
        'txtHK59
        '
        Me.txtHK59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK59.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK59.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK59.Height = 0.1496063!
        Me.txtHK59.Left = 9.656251!
        Me.txtHK59.Name = "txtHK59"
        Me.txtHK59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK59.Text = Nothing
        Me.txtHK59.Top = 1.40895!
        Me.txtHK59.Width = 0.472441!
        '
        'txtHK60
        '
        Me.txtHK60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHK60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHK60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK60.Border.RightColor = System.Drawing.Color.Black
        Me.txtHK60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK60.Border.TopColor = System.Drawing.Color.Black
        Me.txtHK60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHK60.Height = 0.1496063!
        Me.txtHK60.Left = 10.14583!
        Me.txtHK60.Name = "txtHK60"
        Me.txtHK60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; white-space: nowrap" & _
            "; "
        Me.txtHK60.Text = Nothing
        Me.txtHK60.Top = 1.40895!
        Me.txtHK60.Width = 0.472441!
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
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.56416!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 1.56416!
        Me.Line6.Y2 = 1.56416!
        '
        'txtTNo43
        '
        Me.txtTNo43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Height = 0.1574803!
        Me.txtTNo43.Left = 0.6041667!
        Me.txtTNo43.Name = "txtTNo43"
        Me.txtTNo43.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo43.Text = Nothing
        Me.txtTNo43.Top = 1.062289!
        Me.txtTNo43.Width = 0.472441!
        '
        'txtTNo44
        '
        Me.txtTNo44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Height = 0.1574803!
        Me.txtTNo44.Left = 1.09375!
        Me.txtTNo44.Name = "txtTNo44"
        Me.txtTNo44.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo44.Text = Nothing
        Me.txtTNo44.Top = 1.062289!
        Me.txtTNo44.Width = 0.472441!
        '
        'txtTNo45
        '
        Me.txtTNo45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Height = 0.1574803!
        Me.txtTNo45.Left = 1.583333!
        Me.txtTNo45.Name = "txtTNo45"
        Me.txtTNo45.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo45.Text = Nothing
        Me.txtTNo45.Top = 1.062289!
        Me.txtTNo45.Width = 0.472441!
        '
        'txtTNo46
        '
        Me.txtTNo46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Height = 0.1574803!
        Me.txtTNo46.Left = 2.072917!
        Me.txtTNo46.Name = "txtTNo46"
        Me.txtTNo46.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo46.Text = Nothing
        Me.txtTNo46.Top = 1.062289!
        Me.txtTNo46.Width = 0.472441!
        '
        'txtTNo47
        '
        Me.txtTNo47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Height = 0.1574803!
        Me.txtTNo47.Left = 2.5625!
        Me.txtTNo47.Name = "txtTNo47"
        Me.txtTNo47.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo47.Text = Nothing
        Me.txtTNo47.Top = 1.062289!
        Me.txtTNo47.Width = 0.472441!
        '
        'txtTNo48
        '
        Me.txtTNo48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Height = 0.1574803!
        Me.txtTNo48.Left = 3.052083!
        Me.txtTNo48.Name = "txtTNo48"
        Me.txtTNo48.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo48.Text = Nothing
        Me.txtTNo48.Top = 1.062289!
        Me.txtTNo48.Width = 0.472441!
        '
        'txtTNo49
        '
        Me.txtTNo49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Height = 0.1574803!
        Me.txtTNo49.Left = 3.541667!
        Me.txtTNo49.Name = "txtTNo49"
        Me.txtTNo49.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo49.Text = Nothing
        Me.txtTNo49.Top = 1.062289!
        Me.txtTNo49.Width = 0.472441!
        '
        'txtTNo50
        '
        Me.txtTNo50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Height = 0.1574803!
        Me.txtTNo50.Left = 4.03125!
        Me.txtTNo50.Name = "txtTNo50"
        Me.txtTNo50.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo50.Text = Nothing
        Me.txtTNo50.Top = 1.062289!
        Me.txtTNo50.Width = 0.472441!
        '
        'txtTNo51
        '
        Me.txtTNo51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Height = 0.1574803!
        Me.txtTNo51.Left = 4.520833!
        Me.txtTNo51.Name = "txtTNo51"
        Me.txtTNo51.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo51.Text = Nothing
        Me.txtTNo51.Top = 1.062289!
        Me.txtTNo51.Width = 0.472441!
        '
        'txtTNo52
        '
        Me.txtTNo52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Height = 0.1574803!
        Me.txtTNo52.Left = 5.010417!
        Me.txtTNo52.Name = "txtTNo52"
        Me.txtTNo52.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo52.Text = Nothing
        Me.txtTNo52.Top = 1.062289!
        Me.txtTNo52.Width = 0.472441!
        '
        'txtTNo53
        '
        Me.txtTNo53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Height = 0.1574803!
        Me.txtTNo53.Left = 5.5!
        Me.txtTNo53.Name = "txtTNo53"
        Me.txtTNo53.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo53.Text = Nothing
        Me.txtTNo53.Top = 1.062289!
        Me.txtTNo53.Width = 0.472441!
        '
        'txtTNo54
        '
        Me.txtTNo54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Height = 0.1574803!
        Me.txtTNo54.Left = 5.989583!
        Me.txtTNo54.Name = "txtTNo54"
        Me.txtTNo54.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo54.Text = Nothing
        Me.txtTNo54.Top = 1.062289!
        Me.txtTNo54.Width = 0.472441!
        '
        'txtTNo55
        '
        Me.txtTNo55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Height = 0.1574803!
        Me.txtTNo55.Left = 6.479167!
        Me.txtTNo55.Name = "txtTNo55"
        Me.txtTNo55.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo55.Text = Nothing
        Me.txtTNo55.Top = 1.062289!
        Me.txtTNo55.Width = 0.472441!
        '
        'txtTNo56
        '
        Me.txtTNo56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Height = 0.1574803!
        Me.txtTNo56.Left = 6.96875!
        Me.txtTNo56.Name = "txtTNo56"
        Me.txtTNo56.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo56.Text = Nothing
        Me.txtTNo56.Top = 1.062289!
        Me.txtTNo56.Width = 0.472441!
        '
        'txtTNo57
        '
        Me.txtTNo57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Height = 0.1574803!
        Me.txtTNo57.Left = 7.458333!
        Me.txtTNo57.Name = "txtTNo57"
        Me.txtTNo57.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo57.Text = Nothing
        Me.txtTNo57.Top = 1.062289!
        Me.txtTNo57.Width = 0.472441!
        '
        'txtTNo58
        '
        Me.txtTNo58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Height = 0.1574803!
        Me.txtTNo58.Left = 7.947917!
        Me.txtTNo58.Name = "txtTNo58"
        Me.txtTNo58.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo58.Text = Nothing
        Me.txtTNo58.Top = 1.062289!
        Me.txtTNo58.Width = 0.472441!
        '
        'txtTNo59
        '
        Me.txtTNo59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Height = 0.1574803!
        Me.txtTNo59.Left = 8.4375!
        Me.txtTNo59.Name = "txtTNo59"
        Me.txtTNo59.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo59.Text = Nothing
        Me.txtTNo59.Top = 1.062289!
        Me.txtTNo59.Width = 0.472441!
        '
        'txtTNo60
        '
        Me.txtTNo60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Height = 0.1574803!
        Me.txtTNo60.Left = 8.927083!
        Me.txtTNo60.Name = "txtTNo60"
        Me.txtTNo60.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo60.Text = Nothing
        Me.txtTNo60.Top = 1.062289!
        Me.txtTNo60.Width = 0.472441!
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
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 1.239159!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 1.239159!
        Me.Line7.Y2 = 1.239159!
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
        Me.TextBox44.Height = 0.1574803!
        Me.TextBox44.Left = 0!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "text-align: center; "
    End Sub
End Class
