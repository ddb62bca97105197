Partial Public Class ARptR03ChidoTension_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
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
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatStyle = DataDynamics.ActiveReports.RepeatStyle.OnPage
        Me.GroupHeader2.Visible = False
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanShrink = True
        Me.GroupFooter2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line4, Me.Line5, Me.txtDipMax01, Me.txtDipMax02, Me.txtDipMax03, Me.txtDipMax04, Me.txtDipMax05, Me.txtDipMax06, Me.txtDipMax07, Me.txtDipMax08, Me.txtDipMax09, Me.txtDipMax10, Me.txtDipMax11, Me.txtDipMax12, Me.txtDipMax13, Me.txtDipMax14, Me.txtDipMax15, Me.txtDipMax16, Me.txtDipMax17, Me.txtDipMax18, Me.txtDipMax19, Me.txtDipMax20, Me.TextBox25, Me.Line6, Me.txtLmax01, Me.txtLmax02, Me.txtLmax03, Me.txtLmax04, Me.txtLmax05, Me.txtLmax06, Me.txtLmax07, Me.txtLmax08, Me.txtLmax09, Me.txtLmax10, Me.txtLmax11, Me.txtLmax12, Me.txtLmax13, Me.txtLmax14, Me.txtLmax15, Me.txtLmax16, Me.txtLmax17, Me.txtLmax18, Me.txtLmax19, Me.txtLmax20, Me.TextBox47, Me.Line7, Me.txtTNoGF01, Me.txtTNoGF02, Me.txtTNoGF03, Me.txtTNoGF04, Me.txtTNoGF05, Me.txtTNoGF06, Me.txtTNoGF07, Me.txtTNoGF08, Me.txtTNoGF09, Me.txtTNoGF10, Me.txtTNoGF11, Me.txtTNoGF12, Me.txtTNoGF13, Me.txtTNoGF14, Me.txtTNoGF15, Me.txtTNoGF16, Me.txtTNoGF17, Me.TextBox20, Me.txtTNoGF18, Me.txtTNoGF19, Me.txtTNoGF20, Me.txtTNoGF21, Me.Line12, Me.Line14, Me.txtDipMax21, Me.txtDipMax22, Me.txtDipMax23, Me.txtDipMax24, Me.txtDipMax25, Me.txtDipMax26, Me.txtDipMax27, Me.txtDipMax28, Me.txtDipMax29, Me.txtDipMax30, Me.txtDipMax31, Me.txtDipMax32, Me.txtDipMax33, Me.txtDipMax34, Me.txtDipMax35, Me.txtDipMax36, Me.txtDipMax37, Me.txtDipMax38, Me.txtDipMax39, Me.txtDipMax40, Me.TextBox186, Me.Line15, Me.txtLmax21, Me.txtLmax22, Me.txtLmax23, Me.txtLmax24, Me.txtLmax25, Me.txtLmax26, Me.txtLmax27, Me.txtLmax28, Me.txtLmax29, Me.txtLmax30, Me.txtLmax31, Me.txtLmax32, Me.txtLmax33, Me.txtLmax34, Me.txtLmax35, Me.txtLmax36, Me.txtLmax37, Me.txtLmax38, Me.txtLmax39, Me.txtLmax40, Me.TextBox207, Me.txtTNoGF22, Me.txtTNoGF23, Me.txtTNoGF24, Me.txtTNoGF25, Me.txtTNoGF26, Me.txtTNoGF27, Me.txtTNoGF28, Me.txtTNoGF29, Me.txtTNoGF30, Me.txtTNoGF31, Me.txtTNoGF32, Me.txtTNoGF33, Me.txtTNoGF34, Me.txtTNoGF35, Me.txtTNoGF36, Me.txtTNoGF37, Me.txtTNoGF38, Me.TextBox225, Me.txtTNoGF39, Me.txtTNoGF40, Me.txtTNoGF41, Me.txtTNoGF42, Me.Line16, Me.Line17, Me.txtDipMax41, Me.txtDipMax42, Me.txtDipMax43, Me.txtDipMax44, Me.txtDipMax45, Me.txtDipMax46, Me.txtDipMax47, Me.txtDipMax48, Me.txtDipMax49, Me.txtDipMax50, Me.txtDipMax51, Me.txtDipMax52, Me.txtDipMax53, Me.txtDipMax54, Me.txtDipMax55, Me.txtDipMax56, Me.txtDipMax57, Me.txtDipMax58, Me.txtDipMax59, Me.txtDipMax60, Me.TextBox27, Me.Line18, Me.txtLmax41, Me.txtLmax42, Me.txtLmax43, Me.txtLmax44, Me.txtLmax45, Me.txtLmax46, Me.txtLmax47, Me.txtLmax48, Me.txtLmax49, Me.txtLmax50, Me.txtLmax51, Me.txtLmax52, Me.txtLmax53, Me.txtLmax54, Me.txtLmax55, Me.txtLmax56, Me.txtLmax57, Me.txtLmax58, Me.txtLmax59, Me.txtLmax60, Me.TextBox53, Me.txtTNoGF43, Me.txtTNoGF44, Me.txtTNoGF45, Me.txtTNoGF46, Me.txtTNoGF47, Me.txtTNoGF48, Me.txtTNoGF49, Me.txtTNoGF50, Me.txtTNoGF51, Me.txtTNoGF52, Me.txtTNoGF53, Me.txtTNoGF54, Me.txtTNoGF55, Me.txtTNoGF56, Me.txtTNoGF57, Me.txtTNoGF58, Me.txtTNoGF59, Me.TextBox74, Me.txtTNoGF60, Me.txtTNoGF61, Me.txtTNoGF62, Me.txtTNoGF63})
        Me.GroupFooter2.Height = 2!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Line4
        '
        Me.Line4.Border.BottomColor = System.Drawing.Color.Black
        Me.Line4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.LeftColor = System.Drawing.Color.Black
        Me.Line4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.RightColor = System.Drawing.Color.Black
        Me.Line4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.TopColor = System.Drawing.Color.Black
        Me.Line4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.4166667!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 0.4166667!
        Me.Line4.Y2 = 0.4166667!
        '
        'Line5
        '
        Me.Line5.Border.BottomColor = System.Drawing.Color.Black
        Me.Line5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.LeftColor = System.Drawing.Color.Black
        Me.Line5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.RightColor = System.Drawing.Color.Black
        Me.Line5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.TopColor = System.Drawing.Color.Black
        Me.Line5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.6067258!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 0.6067258!
        Me.Line5.Y2 = 0.6067258!
        '
        'txtDipMax01
        '
        Me.txtDipMax01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax01.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax01.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax01.Height = 0.1496063!
        Me.txtDipMax01.Left = 0.8437502!
        Me.txtDipMax01.Name = "txtDipMax01"
        Me.txtDipMax01.Style = "text-align: center; "
        Me.txtDipMax01.Text = Nothing
        Me.txtDipMax01.Top = 0.4395833!
        Me.txtDipMax01.Width = 0.472441!
        '
        'txtDipMax02
        '
        Me.txtDipMax02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax02.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax02.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax02.Height = 0.1496063!
        Me.txtDipMax02.Left = 1.333333!
        Me.txtDipMax02.Name = "txtDipMax02"
        Me.txtDipMax02.Style = "text-align: center; "
        Me.txtDipMax02.Text = Nothing
        Me.txtDipMax02.Top = 0.4395833!
        Me.txtDipMax02.Width = 0.472441!
        '
        'txtDipMax03
        '
        Me.txtDipMax03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax03.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax03.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax03.Height = 0.1496063!
        Me.txtDipMax03.Left = 1.822916!
        Me.txtDipMax03.Name = "txtDipMax03"
        Me.txtDipMax03.Style = "text-align: center; "
        Me.txtDipMax03.Text = Nothing
        Me.txtDipMax03.Top = 0.4395833!
        Me.txtDipMax03.Width = 0.472441!
        '
        'txtDipMax04
        '
        Me.txtDipMax04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax04.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax04.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax04.Height = 0.1496063!
        Me.txtDipMax04.Left = 2.3125!
        Me.txtDipMax04.Name = "txtDipMax04"
        Me.txtDipMax04.Style = "text-align: center; "
        Me.txtDipMax04.Text = Nothing
        Me.txtDipMax04.Top = 0.4395833!
        Me.txtDipMax04.Width = 0.472441!
        '
        'txtDipMax05
        '
        Me.txtDipMax05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax05.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax05.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax05.Height = 0.1496063!
        Me.txtDipMax05.Left = 2.802083!
        Me.txtDipMax05.Name = "txtDipMax05"
        Me.txtDipMax05.Style = "text-align: center; "
        Me.txtDipMax05.Text = Nothing
        Me.txtDipMax05.Top = 0.4395833!
        Me.txtDipMax05.Width = 0.472441!
        '
        'txtDipMax06
        '
        Me.txtDipMax06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax06.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax06.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax06.Height = 0.1496063!
        Me.txtDipMax06.Left = 3.291666!
        Me.txtDipMax06.Name = "txtDipMax06"
        Me.txtDipMax06.Style = "text-align: center; "
        Me.txtDipMax06.Text = Nothing
        Me.txtDipMax06.Top = 0.4395833!
        Me.txtDipMax06.Width = 0.472441!
        '
        'txtDipMax07
        '
        Me.txtDipMax07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax07.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax07.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax07.Height = 0.1496063!
        Me.txtDipMax07.Left = 3.78125!
        Me.txtDipMax07.Name = "txtDipMax07"
        Me.txtDipMax07.Style = "text-align: center; "
        Me.txtDipMax07.Text = Nothing
        Me.txtDipMax07.Top = 0.4395833!
        Me.txtDipMax07.Width = 0.472441!
        '
        'txtDipMax08
        '
        Me.txtDipMax08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax08.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax08.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax08.Height = 0.1496063!
        Me.txtDipMax08.Left = 4.270833!
        Me.txtDipMax08.Name = "txtDipMax08"
        Me.txtDipMax08.Style = "text-align: center; "
        Me.txtDipMax08.Text = Nothing
        Me.txtDipMax08.Top = 0.4395833!
        Me.txtDipMax08.Width = 0.472441!
        '
        'txtDipMax09
        '
        Me.txtDipMax09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax09.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax09.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax09.Height = 0.1496063!
        Me.txtDipMax09.Left = 4.760416!
        Me.txtDipMax09.Name = "txtDipMax09"
        Me.txtDipMax09.Style = "text-align: center; "
        Me.txtDipMax09.Text = Nothing
        Me.txtDipMax09.Top = 0.4395833!
        Me.txtDipMax09.Width = 0.472441!
        '
        'txtDipMax10
        '
        Me.txtDipMax10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax10.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax10.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax10.Height = 0.1496063!
        Me.txtDipMax10.Left = 5.25!
        Me.txtDipMax10.Name = "txtDipMax10"
        Me.txtDipMax10.Style = "text-align: center; "
        Me.txtDipMax10.Text = Nothing
        Me.txtDipMax10.Top = 0.4395833!
        Me.txtDipMax10.Width = 0.472441!
        '
        'txtDipMax11
        '
        Me.txtDipMax11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax11.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax11.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax11.Height = 0.1496063!
        Me.txtDipMax11.Left = 5.739583!
        Me.txtDipMax11.Name = "txtDipMax11"
        Me.txtDipMax11.Style = "text-align: center; "
        Me.txtDipMax11.Text = Nothing
        Me.txtDipMax11.Top = 0.4395833!
        Me.txtDipMax11.Width = 0.472441!
        '
        'txtDipMax12
        '
        Me.txtDipMax12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax12.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax12.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax12.Height = 0.1496063!
        Me.txtDipMax12.Left = 6.229167!
        Me.txtDipMax12.Name = "txtDipMax12"
        Me.txtDipMax12.Style = "text-align: center; "
        Me.txtDipMax12.Text = Nothing
        Me.txtDipMax12.Top = 0.4395833!
        Me.txtDipMax12.Width = 0.472441!
        '
        'txtDipMax13
        '
        Me.txtDipMax13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax13.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax13.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax13.Height = 0.1496063!
        Me.txtDipMax13.Left = 6.71875!
        Me.txtDipMax13.Name = "txtDipMax13"
        Me.txtDipMax13.Style = "text-align: center; "
        Me.txtDipMax13.Text = Nothing
        Me.txtDipMax13.Top = 0.4395833!
        Me.txtDipMax13.Width = 0.472441!
        '
        'txtDipMax14
        '
        Me.txtDipMax14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax14.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax14.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax14.Height = 0.1496063!
        Me.txtDipMax14.Left = 7.208333!
        Me.txtDipMax14.Name = "txtDipMax14"
        Me.txtDipMax14.Style = "text-align: center; "
        Me.txtDipMax14.Text = Nothing
        Me.txtDipMax14.Top = 0.4395833!
        Me.txtDipMax14.Width = 0.472441!
        '
        'txtDipMax15
        '
        Me.txtDipMax15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax15.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax15.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax15.Height = 0.1496063!
        Me.txtDipMax15.Left = 7.697917!
        Me.txtDipMax15.Name = "txtDipMax15"
        Me.txtDipMax15.Style = "text-align: center; "
        Me.txtDipMax15.Text = Nothing
        Me.txtDipMax15.Top = 0.4395833!
        Me.txtDipMax15.Width = 0.472441!
        '
        'txtDipMax16
        '
        Me.txtDipMax16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax16.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax16.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax16.Height = 0.1496063!
        Me.txtDipMax16.Left = 8.1875!
        Me.txtDipMax16.Name = "txtDipMax16"
        Me.txtDipMax16.Style = "text-align: center; "
        Me.txtDipMax16.Text = Nothing
        Me.txtDipMax16.Top = 0.4395833!
        Me.txtDipMax16.Width = 0.472441!
        Me.txtDipMax17.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
