Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.txtLmax57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax57.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax57.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax57.Height = 0.1496063!
        Me.txtLmax57.Left = 8.677085!
        Me.txtLmax57.Name = "txtLmax57"
        Me.txtLmax57.Style = "text-align: center; "
        Me.txtLmax57.Text = Nothing
        Me.txtLmax57.Top = 1.785288!
        Me.txtLmax57.Width = 0.472441!
        Me.txtLmax58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax58.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax58.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax58.Height = 0.1496063!
        Me.txtLmax58.Left = 9.166668!
        Me.txtLmax58.Name = "txtLmax58"
        Me.txtLmax58.Style = "text-align: center; "
        Me.txtLmax58.Text = Nothing
        Me.txtLmax58.Top = 1.785288!
        Me.txtLmax58.Width = 0.472441!
        Me.txtLmax59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax59.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax59.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax59.Height = 0.1496063!
        Me.txtLmax59.Left = 9.656251!
        Me.txtLmax59.Name = "txtLmax59"
        Me.txtLmax59.Style = "text-align: center; "
        Me.txtLmax59.Text = Nothing
        Me.txtLmax59.Top = 1.785288!
        Me.txtLmax59.Width = 0.472441!
        Me.txtLmax60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLmax60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLmax60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax60.Border.RightColor = System.Drawing.Color.Black
        Me.txtLmax60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax60.Border.TopColor = System.Drawing.Color.Black
        Me.txtLmax60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLmax60.Height = 0.1496063!
        Me.txtLmax60.Left = 10.14583!
        Me.txtLmax60.Name = "txtLmax60"
        Me.txtLmax60.Style = "text-align: center; "
        Me.txtLmax60.Text = Nothing
        Me.txtLmax60.Top = 1.785288!
        Me.txtLmax60.Width = 0.472441!
        Me.TextBox53.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox53.Height = 0.1496063!
        Me.TextBox53.Left = 0!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox53.Text = "L(max)"
        Me.TextBox53.Top = 1.785288!
        Me.TextBox53.Width = 0.6391076!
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
        Me.txtTNoGF43.Top = 1.397525!
        Me.txtTNoGF43.Width = 0.472441!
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
        Me.txtTNoGF44.Top = 1.397525!
        Me.txtTNoGF44.Width = 0.472441!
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
        Me.txtTNoGF45.Top = 1.397525!
        Me.txtTNoGF45.Width = 0.472441!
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
        Me.txtTNoGF46.Top = 1.397525!
        Me.txtTNoGF46.Width = 0.472441!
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
        Me.txtTNoGF47.Top = 1.397525!
        Me.txtTNoGF47.Width = 0.472441!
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
        Me.txtTNoGF48.Top = 1.397525!
        Me.txtTNoGF48.Width = 0.472441!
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
        Me.txtTNoGF49.Top = 1.397525!
        Me.txtTNoGF49.Width = 0.472441!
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
        Me.txtTNoGF50.Top = 1.397525!
        Me.txtTNoGF50.Width = 0.472441!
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
        Me.txtTNoGF51.Top = 1.397525!
        Me.txtTNoGF51.Width = 0.472441!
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
        Me.txtTNoGF52.Top = 1.397525!
        Me.txtTNoGF52.Width = 0.472441!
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
        Me.txtTNoGF53.Top = 1.397525!
        Me.txtTNoGF53.Width = 0.472441!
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
        Me.txtTNoGF54.Top = 1.397525!
        Me.txtTNoGF54.Width = 0.472441!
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
        Me.txtTNoGF55.Top = 1.397525!
        Me.txtTNoGF55.Width = 0.472441!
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
        Me.txtTNoGF56.Top = 1.397525!
        Me.txtTNoGF56.Width = 0.472441!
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
        Me.txtTNoGF57.Top = 1.397525!
        Me.txtTNoGF57.Width = 0.472441!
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
        Me.txtTNoGF58.Top = 1.397525!
        Me.txtTNoGF58.Width = 0.472441!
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
        Me.txtTNoGF59.Top = 1.397525!
        Me.txtTNoGF59.Width = 0.472441!
        Me.TextBox74.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Height = 0.1574803!
        Me.TextBox74.Left = 0!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "text-align: center; "
        Me.TextBox74.Text = "No."
        Me.TextBox74.Top = 1.397525!
        Me.TextBox74.Width = 0.472441!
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
        Me.txtTNoGF60.Top = 1.397525!
        Me.txtTNoGF60.Width = 0.472441!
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
        Me.txtTNoGF61.Top = 1.397525!
        Me.txtTNoGF61.Width = 0.472441!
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
        Me.txtTNoGF62.Top = 1.397525!
        Me.txtTNoGF62.Width = 0.472441!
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
        Me.txtTNoGF63.Top = 1.397525!
        Me.txtTNoGF63.Width = 0.472441!
        '
        'ARptR03ChidoTension_Type3
        '
        Me.MasterReport = false
        Me.PageSettings.DefaultPaperSize = false
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.7874016!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fami"& _ 
                    "ly: ""ＭＳ 明朝""; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char" & _ 
                    "-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtMainTitle,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJyoutaiNo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPosition1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa01,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa02,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa03,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa04,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa05,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa06,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa07,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa08,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa09,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb01,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb02,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb03,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb04,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb05,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb06,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb07,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb08,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb09,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo01,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo02,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo03,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo04,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo05,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo06,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo07,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo08,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo09,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip01,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip02,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip03,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip04,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip05,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip06,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip07,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip08,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip09,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox66,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR01,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR02,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR03,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR04,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR05,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR06,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR07,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR08,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR09,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtR21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo01,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo02,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo03,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo04,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo05,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo06,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo07,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo08,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo09,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTNo21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJyoutaiNo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPosition2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsa42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox56,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsb42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox79,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTo40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox100,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDip35,System.ComponentModel.ISupportInitialize).EndInit
    End Sub

End Class
