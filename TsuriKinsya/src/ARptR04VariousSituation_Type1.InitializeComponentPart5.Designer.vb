Partial Public Class ARptR04VariousSituation_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtFI16.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI16.Height = 0.1496063!
        Me.txtFI16.Left = 7.947917!
        Me.txtFI16.Name = "txtFI16"
        Me.txtFI16.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI16.Text = Nothing
        Me.txtFI16.Top = 0.9194716!
        Me.txtFI16.Width = 0.472441!
        '
        'txtFI17
        '
        Me.txtFI17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI17.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI17.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI17.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI17.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI17.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI17.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI17.Height = 0.1496063!
        Me.txtFI17.Left = 8.4375!
        Me.txtFI17.Name = "txtFI17"
        Me.txtFI17.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI17.Text = Nothing
        Me.txtFI17.Top = 0.9194716!
        Me.txtFI17.Width = 0.472441!
        '
        'txtFI18
        '
        Me.txtFI18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI18.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI18.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI18.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI18.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI18.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI18.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI18.Height = 0.1496063!
        Me.txtFI18.Left = 8.927083!
        Me.txtFI18.Name = "txtFI18"
        Me.txtFI18.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI18.Text = Nothing
        Me.txtFI18.Top = 0.9194716!
        Me.txtFI18.Width = 0.472441!
        '
        'txtFI19
        '
        Me.txtFI19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI19.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI19.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI19.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI19.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI19.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI19.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI19.Height = 0.1496063!
        Me.txtFI19.Left = 9.416667!
        Me.txtFI19.Name = "txtFI19"
        Me.txtFI19.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI19.Text = Nothing
        Me.txtFI19.Top = 0.9194716!
        Me.txtFI19.Width = 0.472441!
        '
        'txtFI20
        '
        Me.txtFI20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI20.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI20.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI20.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI20.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI20.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI20.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI20.Height = 0.1496063!
        Me.txtFI20.Left = 9.906251!
        Me.txtFI20.Name = "txtFI20"
        Me.txtFI20.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI20.Text = Nothing
        Me.txtFI20.Top = 0.9194716!
        Me.txtFI20.Width = 0.472441!
        '
        'txtFI21
        '
        Me.txtFI21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI21.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI21.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI21.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI21.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI21.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI21.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI21.Height = 0.1496063!
        Me.txtFI21.Left = 10.39583!
        Me.txtFI21.Name = "txtFI21"
        Me.txtFI21.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI21.Text = Nothing
        Me.txtFI21.Top = 0.9194716!
        Me.txtFI21.Width = 0.472441!
        '
        'TextBox74
        '
        Me.TextBox74.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox74.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox74.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox74.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox74.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox74.Height = 0.1496063!
        Me.TextBox74.Left = 0!
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox74.Text = "φ"
        Me.TextBox74.Top = 0.9194716!
        Me.TextBox74.Width = 0.472441!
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
        Me.txtPageNoAll.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtPageNo.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.TextBox136.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtLineNameTCount, Me.txtKentouJyoutai, Me.TextBox2, Me.txtExplain1, Me.txtExplain2, Me.txtExplain3})
        Me.GroupHeader1.Height = 0.9375!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtLineNameTCount
        '
        Me.txtLineNameTCount.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.RightColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLineNameTCount.Border.TopColor = System.Drawing.Color.Black
        Me.txtLineNameTCount.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtKentouJyoutai.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.RightColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKentouJyoutai.Border.TopColor = System.Drawing.Color.Black
        Me.txtKentouJyoutai.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.TextBox2.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox2.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox2.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtExplain1.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtExplain1.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain1.Border.RightColor = System.Drawing.Color.Black
        Me.txtExplain1.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain1.Border.TopColor = System.Drawing.Color.Black
        Me.txtExplain1.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain1.Height = 0.1979167!
        Me.txtExplain1.Left = 5.927083!
        Me.txtExplain1.Name = "txtExplain1"
        Me.txtExplain1.Style = ""
        Me.txtExplain1.Text = "【θa、θb：カテナリー角[°]　　　V：垂直荷重[@@@]　　　H：水平横荷重[@@@] 】"
        Me.txtExplain1.Top = 0.3!
        Me.txtExplain1.Width = 4.927083!
        '
        'txtExplain2
        '
        Me.txtExplain2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtExplain2.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtExplain2.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain2.Border.RightColor = System.Drawing.Color.Black
        Me.txtExplain2.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain2.Border.TopColor = System.Drawing.Color.Black
        Me.txtExplain2.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain2.Height = 0.1979167!
        Me.txtExplain2.Left = 5.927083!
        Me.txtExplain2.Name = "txtExplain2"
        Me.txtExplain2.Style = ""
        Me.txtExplain2.Text = "【P：吊荷重[@@@]　　　　　　　　 φ：抱角[°]　　　　　　　　　　　　　　　】"
        Me.txtExplain2.Top = 0.5!
        Me.txtExplain2.Width = 4.927083!
        '
        'txtExplain3
        '
        Me.txtExplain3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtExplain3.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtExplain3.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain3.Border.RightColor = System.Drawing.Color.Black
        Me.txtExplain3.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain3.Border.TopColor = System.Drawing.Color.Black
        Me.txtExplain3.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtExplain3.Height = 0.1979167!
        Me.txtExplain3.Left = 5.927083!
        Me.txtExplain3.Name = "txtExplain3"
        Me.txtExplain3.Style = ""
        Me.txtExplain3.Text = "【V(max)：最大垂直荷重[@@@]　P(max)：最大吊荷重[@@@]　φ(max)：最大抱角[°]】"
        Me.txtExplain3.Top = 0.7!
        Me.txtExplain3.Width = 4.927083!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line3, Me.TextBox5, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21})
        Me.GroupHeader2.Height = 0.25!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatStyle = DataDynamics.ActiveReports.RepeatStyle.OnPage
        '
        'Line2
        '
        Me.Line2.Border.BottomColor = System.Drawing.Color.Black
        Me.Line2.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.LeftColor = System.Drawing.Color.Black
        Me.Line2.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.RightColor = System.Drawing.Color.Black
        Me.Line2.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.TopColor = System.Drawing.Color.Black
        Me.Line2.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0!
        Me.Line2.Y2 = 0!
        '
        'txtTNo01
        '
        Me.txtTNo01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo01.Text = Nothing
        Me.txtTNo01.Top = 0.02312992!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo02.Text = Nothing
        Me.txtTNo02.Top = 0.02312992!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo03.Text = Nothing
        Me.txtTNo03.Top = 0.02312992!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo04.Text = Nothing
        Me.txtTNo04.Top = 0.02312992!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo05.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo05.Text = Nothing
        Me.txtTNo05.Top = 0.02312992!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo06.Text = Nothing
        Me.txtTNo06.Top = 0.02312992!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541667!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo07.Text = Nothing
        Me.txtTNo07.Top = 0.02312992!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo08.Text = Nothing
        Me.txtTNo08.Top = 0.02312992!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo09.Text = Nothing
        Me.txtTNo09.Top = 0.02312992!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010417!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo10.Text = Nothing
        Me.txtTNo10.Top = 0.02312992!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo11.Text = Nothing
        Me.txtTNo11.Top = 0.02312992!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo12.Text = Nothing
        Me.txtTNo12.Top = 0.02312992!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479167!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo13.Text = Nothing
        Me.txtTNo13.Top = 0.02312992!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo14.Text = Nothing
        Me.txtTNo14.Top = 0.02312992!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo15.Text = Nothing
        Me.txtTNo15.Top = 0.02312992!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947917!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo16.Text = Nothing
        Me.txtTNo16.Top = 0.02312992!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.4375!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo17.Text = Nothing
        Me.txtTNo17.Top = 0.02312992!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo18.Text = Nothing
        Me.txtTNo18.Top = 0.02312992!
        Me.txtTNo18.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Border.BottomColor = System.Drawing.Color.Black
        Me.Line3.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black
        Me.Line3.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.RightColor = System.Drawing.Color.Black
        Me.Line3.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.TopColor = System.Drawing.Color.Black
        Me.Line3.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.2!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.2!
        Me.Line3.Y2 = 0.2!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox5.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox5.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox5.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox5.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Height = 0.1574803!
        Me.TextBox5.Left = 0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "text-align: center; "
        Me.TextBox5.Text = "No."
        Me.TextBox5.Top = 0.02312993!
        Me.TextBox5.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416667!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo19.Text = Nothing
        Me.txtTNo19.Top = 0.02312992!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
