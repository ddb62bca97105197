Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart21()
        Me.txtPMax54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax54.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax54.Height = 0.1496063!
        Me.txtPMax54.Left = 5.989583!
        Me.txtPMax54.Name = "txtPMax54"
        Me.txtPMax54.Style = "text-align: center; "
        Me.txtPMax54.Text = Nothing
        Me.txtPMax54.Top = 2.170613!
        Me.txtPMax54.Width = 0.472441!
        '
        'txtPMax55
        '
        Me.txtPMax55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax55.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax55.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax55.Height = 0.1496063!
        Me.txtPMax55.Left = 6.479167!
        Me.txtPMax55.Name = "txtPMax55"
        Me.txtPMax55.Style = "text-align: center; "
        Me.txtPMax55.Text = Nothing
        Me.txtPMax55.Top = 2.170613!
        Me.txtPMax55.Width = 0.472441!
        '
        'txtPMax56
        '
        Me.txtPMax56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax56.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax56.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax56.Height = 0.1496063!
        Me.txtPMax56.Left = 6.96875!
        Me.txtPMax56.Name = "txtPMax56"
        Me.txtPMax56.Style = "text-align: center; "
        Me.txtPMax56.Text = Nothing
        Me.txtPMax56.Top = 2.170613!
        Me.txtPMax56.Width = 0.472441!
        '
        'txtPMax57
        '
        Me.txtPMax57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax57.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax57.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax57.Height = 0.1496063!
        Me.txtPMax57.Left = 7.458333!
        Me.txtPMax57.Name = "txtPMax57"
        Me.txtPMax57.Style = "text-align: center; "
        Me.txtPMax57.Text = Nothing
        Me.txtPMax57.Top = 2.170613!
        Me.txtPMax57.Width = 0.472441!
        '
        'txtPMax58
        '
        Me.txtPMax58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax58.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax58.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax58.Height = 0.1496063!
        Me.txtPMax58.Left = 7.947917!
        Me.txtPMax58.Name = "txtPMax58"
        Me.txtPMax58.Style = "text-align: center; "
        Me.txtPMax58.Text = Nothing
        Me.txtPMax58.Top = 2.170613!
        Me.txtPMax58.Width = 0.472441!
        '
        'txtPMax59
        '
        Me.txtPMax59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax59.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax59.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax59.Height = 0.1496063!
        Me.txtPMax59.Left = 8.4375!
        Me.txtPMax59.Name = "txtPMax59"
        Me.txtPMax59.Style = "text-align: center; "
        Me.txtPMax59.Text = Nothing
        Me.txtPMax59.Top = 2.170613!
        Me.txtPMax59.Width = 0.472441!
        '
        'txtPMax60
        '
        Me.txtPMax60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax60.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax60.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax60.Height = 0.1496063!
        Me.txtPMax60.Left = 8.927083!
        Me.txtPMax60.Name = "txtPMax60"
        Me.txtPMax60.Style = "text-align: center; "
        Me.txtPMax60.Text = Nothing
        Me.txtPMax60.Top = 2.170613!
        Me.txtPMax60.Width = 0.472441!
        '
        'txtPMax61
        '
        Me.txtPMax61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax61.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax61.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax61.Height = 0.1496063!
        Me.txtPMax61.Left = 9.416667!
        Me.txtPMax61.Name = "txtPMax61"
        Me.txtPMax61.Style = "text-align: center; "
        Me.txtPMax61.Text = Nothing
        Me.txtPMax61.Top = 2.170613!
        Me.txtPMax61.Width = 0.472441!
        '
        'txtPMax62
        '
        Me.txtPMax62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax62.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax62.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax62.Height = 0.1496063!
        Me.txtPMax62.Left = 9.90625!
        Me.txtPMax62.Name = "txtPMax62"
        Me.txtPMax62.Style = "text-align: center; "
        Me.txtPMax62.Text = Nothing
        Me.txtPMax62.Top = 2.170613!
        Me.txtPMax62.Width = 0.472441!
        '
        'TextBox61
        '
        Me.TextBox61.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox61.Height = 0.1574803!
        Me.TextBox61.Left = 0!
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox61.Text = " P(max)"
        Me.TextBox61.Top = 2.170613!
        Me.TextBox61.Width = 0.472441!
        '
        'txtTNoGF43
        '
        Me.txtTNoGF43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF43.Height = 0.1574803!
        Me.txtTNoGF43.Left = 0.6041667!
        Me.txtTNoGF43.Name = "txtTNoGF43"
        Me.txtTNoGF43.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF43.Text = Nothing
        Me.txtTNoGF43.Top = 1.782851!
        Me.txtTNoGF43.Width = 0.472441!
        '
        'txtTNoGF44
        '
        Me.txtTNoGF44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF44.Height = 0.1574803!
        Me.txtTNoGF44.Left = 1.09375!
        Me.txtTNoGF44.Name = "txtTNoGF44"
        Me.txtTNoGF44.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF44.Text = Nothing
        Me.txtTNoGF44.Top = 1.782851!
        Me.txtTNoGF44.Width = 0.472441!
        '
        'txtTNoGF45
        '
        Me.txtTNoGF45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF45.Height = 0.1574803!
        Me.txtTNoGF45.Left = 1.583333!
        Me.txtTNoGF45.Name = "txtTNoGF45"
        Me.txtTNoGF45.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF45.Text = Nothing
        Me.txtTNoGF45.Top = 1.782851!
        Me.txtTNoGF45.Width = 0.472441!
        '
        'txtTNoGF46
        '
        Me.txtTNoGF46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF46.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF46.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF46.Height = 0.1574803!
        Me.txtTNoGF46.Left = 2.072917!
        Me.txtTNoGF46.Name = "txtTNoGF46"
        Me.txtTNoGF46.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF46.Text = Nothing
        Me.txtTNoGF46.Top = 1.782851!
        Me.txtTNoGF46.Width = 0.472441!
        '
        'txtTNoGF47
        '
        Me.txtTNoGF47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF47.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF47.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF47.Height = 0.1574803!
        Me.txtTNoGF47.Left = 2.5625!
        Me.txtTNoGF47.Name = "txtTNoGF47"
        Me.txtTNoGF47.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF47.Text = Nothing
        Me.txtTNoGF47.Top = 1.782851!
        Me.txtTNoGF47.Width = 0.472441!
        '
        'txtTNoGF48
        '
        Me.txtTNoGF48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF48.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF48.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF48.Height = 0.1574803!
        Me.txtTNoGF48.Left = 3.052083!
        Me.txtTNoGF48.Name = "txtTNoGF48"
        Me.txtTNoGF48.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF48.Text = Nothing
        Me.txtTNoGF48.Top = 1.782851!
        Me.txtTNoGF48.Width = 0.472441!
        '
        'txtTNoGF49
        '
        Me.txtTNoGF49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF49.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF49.Height = 0.1574803!
        Me.txtTNoGF49.Left = 3.541667!
        Me.txtTNoGF49.Name = "txtTNoGF49"
        Me.txtTNoGF49.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF49.Text = Nothing
        Me.txtTNoGF49.Top = 1.782851!
        Me.txtTNoGF49.Width = 0.472441!
        '
        'txtTNoGF50
        '
        Me.txtTNoGF50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF50.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF50.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF50.Height = 0.1574803!
        Me.txtTNoGF50.Left = 4.03125!
        Me.txtTNoGF50.Name = "txtTNoGF50"
        Me.txtTNoGF50.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF50.Text = Nothing
        Me.txtTNoGF50.Top = 1.782851!
        Me.txtTNoGF50.Width = 0.472441!
        '
        'txtTNoGF51
        '
        Me.txtTNoGF51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF51.Height = 0.1574803!
        Me.txtTNoGF51.Left = 4.520833!
        Me.txtTNoGF51.Name = "txtTNoGF51"
        Me.txtTNoGF51.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF51.Text = Nothing
        Me.txtTNoGF51.Top = 1.782851!
        Me.txtTNoGF51.Width = 0.472441!
        '
        'txtTNoGF52
        '
        Me.txtTNoGF52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF52.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF52.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF52.Height = 0.1574803!
        Me.txtTNoGF52.Left = 5.010417!
        Me.txtTNoGF52.Name = "txtTNoGF52"
        Me.txtTNoGF52.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF52.Text = Nothing
        Me.txtTNoGF52.Top = 1.782851!
        Me.txtTNoGF52.Width = 0.472441!
        '
        'txtTNoGF53
        '
        Me.txtTNoGF53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF53.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF53.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF53.Height = 0.1574803!
        Me.txtTNoGF53.Left = 5.5!
        Me.txtTNoGF53.Name = "txtTNoGF53"
        Me.txtTNoGF53.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF53.Text = Nothing
        Me.txtTNoGF53.Top = 1.782851!
        Me.txtTNoGF53.Width = 0.472441!
        '
        'txtTNoGF54
        '
        Me.txtTNoGF54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF54.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF54.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF54.Height = 0.1574803!
        Me.txtTNoGF54.Left = 5.989583!
        Me.txtTNoGF54.Name = "txtTNoGF54"
        Me.txtTNoGF54.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF54.Text = Nothing
        Me.txtTNoGF54.Top = 1.782851!
        Me.txtTNoGF54.Width = 0.472441!
        '
        'txtTNoGF55
        '
        Me.txtTNoGF55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF55.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF55.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF55.Height = 0.1574803!
        Me.txtTNoGF55.Left = 6.479167!
        Me.txtTNoGF55.Name = "txtTNoGF55"
        Me.txtTNoGF55.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF55.Text = Nothing
        Me.txtTNoGF55.Top = 1.782851!
        Me.txtTNoGF55.Width = 0.472441!
        '
        'txtTNoGF56
        '
        Me.txtTNoGF56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF56.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF56.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF56.Height = 0.1574803!
        Me.txtTNoGF56.Left = 6.96875!
        Me.txtTNoGF56.Name = "txtTNoGF56"
        Me.txtTNoGF56.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF56.Text = Nothing
        Me.txtTNoGF56.Top = 1.782851!
        Me.txtTNoGF56.Width = 0.472441!
        '
        'txtTNoGF57
        '
        Me.txtTNoGF57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF57.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF57.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF57.Height = 0.1574803!
        Me.txtTNoGF57.Left = 7.458333!
        Me.txtTNoGF57.Name = "txtTNoGF57"
        Me.txtTNoGF57.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF57.Text = Nothing
        Me.txtTNoGF57.Top = 1.782851!
        Me.txtTNoGF57.Width = 0.472441!
        '
        'txtTNoGF58
        '
        Me.txtTNoGF58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF58.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF58.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF58.Height = 0.1574803!
        Me.txtTNoGF58.Left = 7.947917!
        Me.txtTNoGF58.Name = "txtTNoGF58"
        Me.txtTNoGF58.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF58.Text = Nothing
        Me.txtTNoGF58.Top = 1.782851!
        Me.txtTNoGF58.Width = 0.472441!
        '
        'txtTNoGF59
        '
        Me.txtTNoGF59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF59.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF59.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF59.Height = 0.1574803!
        Me.txtTNoGF59.Left = 8.4375!
        Me.txtTNoGF59.Name = "txtTNoGF59"
        Me.txtTNoGF59.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF59.Text = Nothing
        Me.txtTNoGF59.Top = 1.782851!
        Me.txtTNoGF59.Width = 0.472441!
        '
        'TextBox86
        '
        Me.TextBox86.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox86.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox86.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox86.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox86.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox86.Height = 0.1574803!
        Me.TextBox86.Left = 0!
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Style = "text-align: center; "
        Me.TextBox86.Text = "No."
        Me.TextBox86.Top = 1.782851!
        Me.TextBox86.Width = 0.472441!
        '
        'txtTNoGF60
        '
        Me.txtTNoGF60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF60.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF60.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF60.Height = 0.1574803!
        Me.txtTNoGF60.Left = 8.927083!
        Me.txtTNoGF60.Name = "txtTNoGF60"
        Me.txtTNoGF60.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF60.Text = Nothing
        Me.txtTNoGF60.Top = 1.782851!
        Me.txtTNoGF60.Width = 0.472441!
        '
        'txtTNoGF61
        '
        Me.txtTNoGF61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF61.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF61.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF61.Height = 0.1574803!
        Me.txtTNoGF61.Left = 9.416667!
        Me.txtTNoGF61.Name = "txtTNoGF61"
        Me.txtTNoGF61.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF61.Text = Nothing
        Me.txtTNoGF61.Top = 1.782851!
        Me.txtTNoGF61.Width = 0.472441!
        '
        'txtTNoGF62
        '
        Me.txtTNoGF62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF62.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF62.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF62.Height = 0.1574803!
        Me.txtTNoGF62.Left = 9.90625!
        Me.txtTNoGF62.Name = "txtTNoGF62"
        Me.txtTNoGF62.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF62.Text = Nothing
        Me.txtTNoGF62.Top = 1.782851!
        Me.txtTNoGF62.Width = 0.472441!
        '
        'txtTNoGF63
        '
        Me.txtTNoGF63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF63.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF63.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF63.Height = 0.1574803!
        Me.txtTNoGF63.Left = 10.39583!
        Me.txtTNoGF63.Name = "txtTNoGF63"
        Me.txtTNoGF63.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF63.Text = Nothing
        Me.txtTNoGF63.Top = 1.782851!
        Me.txtTNoGF63.Width = 0.472441!
        '
        'Line21
        '
        Me.Line21.Border.BottomColor = System.Drawing.Color.Black
        Me.Line21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.LeftColor = System.Drawing.Color.Black
        Me.Line21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.RightColor = System.Drawing.Color.Black
        Me.Line21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.TopColor = System.Drawing.Color.Black
        Me.Line21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Height = 0!
        Me.Line21.Left = 0!
        Me.Line21.LineWeight = 3.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 2.527815!
        Me.Line21.Width = 10.90158!
        Me.Line21.X1 = 0!
        Me.Line21.X2 = 10.90158!
        Me.Line21.Y1 = 2.527815!
        Me.Line21.Y2 = 2.527815!
        '
        'txtFiMax43
        '
        Me.txtFiMax43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax43.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax43.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax43.Height = 0.1496063!
        Me.txtFiMax43.Left = 0.6041667!
        Me.txtFiMax43.Name = "txtFiMax43"
        Me.txtFiMax43.Style = "text-align: center; "
        Me.txtFiMax43.Text = Nothing
        Me.txtFiMax43.Top = 2.350256!
        Me.txtFiMax43.Width = 0.472441!
        '
        'txtFiMax44
        '
        Me.txtFiMax44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax44.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax44.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax44.Height = 0.1496063!
        Me.txtFiMax44.Left = 1.09375!
        Me.txtFiMax44.Name = "txtFiMax44"
        Me.txtFiMax44.Style = "text-align: center; "
        Me.txtFiMax44.Text = Nothing
        Me.txtFiMax44.Top = 2.350256!
        Me.txtFiMax44.Width = 0.472441!
        '
        'txtFiMax45
        '
        Me.txtFiMax45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax45.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax45.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax45.Height = 0.1496063!
        Me.txtFiMax45.Left = 1.583333!
        Me.txtFiMax45.Name = "txtFiMax45"
        Me.txtFiMax45.Style = "text-align: center; "
        Me.txtFiMax45.Text = Nothing
        Me.txtFiMax45.Top = 2.350256!
        Me.txtFiMax45.Width = 0.472441!
        '
        'txtFiMax46
        '
        Me.txtFiMax46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax46.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax46.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax46.Height = 0.1496063!
        Me.txtFiMax46.Left = 2.072917!
        Me.txtFiMax46.Name = "txtFiMax46"
        Me.txtFiMax46.Style = "text-align: center; "
        Me.txtFiMax46.Text = Nothing
        Me.txtFiMax46.Top = 2.350256!
        Me.txtFiMax46.Width = 0.472441!
        '
        'txtFiMax47
        '
        Me.txtFiMax47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax47.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax47.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax47.Height = 0.1496063!
        Me.txtFiMax47.Left = 2.5625!
        Me.txtFiMax47.Name = "txtFiMax47"
        Me.txtFiMax47.Style = "text-align: center; "
        Me.txtFiMax47.Text = Nothing
        Me.txtFiMax47.Top = 2.350256!
        Me.txtFiMax47.Width = 0.472441!
        '
        'txtFiMax48
        '
        Me.txtFiMax48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax48.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax48.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax48.Height = 0.1496063!
        Me.txtFiMax48.Left = 3.052083!
        Me.txtFiMax48.Name = "txtFiMax48"
        Me.txtFiMax48.Style = "text-align: center; "
        Me.txtFiMax48.Text = Nothing
        Me.txtFiMax48.Top = 2.350256!
        Me.txtFiMax48.Width = 0.472441!
        '
        'txtFiMax49
        '
        Me.txtFiMax49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax49.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax49.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax49.Height = 0.1496063!
        Me.txtFiMax49.Left = 3.541667!
        Me.txtFiMax49.Name = "txtFiMax49"
        Me.txtFiMax49.Style = "text-align: center; "
        Me.txtFiMax49.Text = Nothing
        Me.txtFiMax49.Top = 2.350256!
    End Sub
    
End Class
