<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptTMain
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' 単独径間の報告書 (設計条件・仕様条件を左右に、その下に初期計算結果、弛度張力計算結果の副帳票)
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents txtMainTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtCyusyaku As DataDynamics.ActiveReports.TextBox
    Friend WithEvents subSekkeiJyouken As DataDynamics.ActiveReports.SubReport
    Friend WithEvents subShijisen As DataDynamics.ActiveReports.SubReport
    Friend WithEvents subSyokiKeisan As DataDynamics.ActiveReports.SubReport
    Friend WithEvents subChidoTyouryokuKeisan As DataDynamics.ActiveReports.SubReport

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.txtCyusyaku = New DataDynamics.ActiveReports.TextBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.subSekkeiJyouken = New DataDynamics.ActiveReports.SubReport
        Me.subShijisen = New DataDynamics.ActiveReports.SubReport
        Me.subSyokiKeisan = New DataDynamics.ActiveReports.SubReport
        Me.subChidoTyouryokuKeisan = New DataDynamics.ActiveReports.SubReport
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCyusyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtMainTitle, Me.txtTime, Me.Line1, Me.txtCyusyaku})
        Me.PageHeader.Height = 0.5!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtMainTitle
        '
        Me.txtMainTitle.Border.BottomColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtMainTitle.Border.LeftColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtMainTitle.Border.RightColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtMainTitle.Border.TopColor = System.Drawing.Color.Black
        Me.txtMainTitle.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtMainTitle.Height = 0.1979167!
        Me.txtMainTitle.Left = 0!
        Me.txtMainTitle.Name = "txtMainTitle"
        Me.txtMainTitle.Style = "ddo-char-set: 128; font-size: 9.75pt; vertical-align: middle; "
        Me.txtMainTitle.Text = "* 吊金車による延線施工設計(単独径間) *"
        Me.txtMainTitle.Top = 0!
        Me.txtMainTitle.Width = 4.192914!
        '
        'txtTime
        '
        Me.txtTime.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTime.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTime.Border.RightColor = System.Drawing.Color.Black
        Me.txtTime.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTime.Border.TopColor = System.Drawing.Color.Black
        Me.txtTime.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtTime.CanGrow = False
        Me.txtTime.Height = 0.1979167!
        Me.txtTime.Left = 4.192914!
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Style = "ddo-char-set: 128; text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: middle; "
        Me.txtTime.Text = "平成@@年@@月@@日"
        Me.txtTime.Top = 0!
        Me.txtTime.Width = 2.5!
        '
        'Line1
        '
        Me.Line1.Border.BottomColor = System.Drawing.Color.Black
        Me.Line1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line1.Border.LeftColor = System.Drawing.Color.Black
        Me.Line1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line1.Border.RightColor = System.Drawing.Color.Black
        Me.Line1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line1.Border.TopColor = System.Drawing.Color.Black
        Me.Line1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.1979167!
        Me.Line1.Width = 6.692914!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 6.692914!
        Me.Line1.Y1 = 0.1979167!
        Me.Line1.Y2 = 0.1979167!
        '
        'txtCyusyaku
        '
        Me.txtCyusyaku.Border.BottomColor = System.Drawing.Color.Black
        Me.txtCyusyaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtCyusyaku.Border.LeftColor = System.Drawing.Color.Black
        Me.txtCyusyaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtCyusyaku.Border.RightColor = System.Drawing.Color.Black
        Me.txtCyusyaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtCyusyaku.Border.TopColor = System.Drawing.Color.Black
        Me.txtCyusyaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.txtCyusyaku.CanGrow = False
        Me.txtCyusyaku.Height = 0.1979167!
        Me.txtCyusyaku.Left = 0!
        Me.txtCyusyaku.Name = "txtCyusyaku"
        Me.txtCyusyaku.Style = "ddo-char-set: 128; font-size: 9.75pt; vertical-align: middle; "
        Me.txtCyusyaku.Text = Nothing
        Me.txtCyusyaku.Top = 0.25!
        Me.txtCyusyaku.Width = 6.692914!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.subSekkeiJyouken, Me.subShijisen, Me.subSyokiKeisan, Me.subChidoTyouryokuKeisan})
        Me.Detail.Height = 6.677084!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'subSekkeiJyouken
        '
        Me.subSekkeiJyouken.Border.BottomColor = System.Drawing.Color.Black
        Me.subSekkeiJyouken.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subSekkeiJyouken.Border.LeftColor = System.Drawing.Color.Black
        Me.subSekkeiJyouken.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subSekkeiJyouken.Border.RightColor = System.Drawing.Color.Black
        Me.subSekkeiJyouken.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subSekkeiJyouken.Border.TopColor = System.Drawing.Color.Black
        Me.subSekkeiJyouken.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subSekkeiJyouken.Height = 2.835784!
        Me.subSekkeiJyouken.Left = 0!
        Me.subSekkeiJyouken.Name = "subSekkeiJyouken"
        Me.subSekkeiJyouken.Top = 0!
        Me.subSekkeiJyouken.Width = 3.937008!
        '
        'subShijisen
        '
        Me.subShijisen.Border.BottomColor = System.Drawing.Color.Black
        Me.subShijisen.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subShijisen.Border.LeftColor = System.Drawing.Color.Black
        Me.subShijisen.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subShijisen.Border.RightColor = System.Drawing.Color.Black
        Me.subShijisen.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subShijisen.Border.TopColor = System.Drawing.Color.Black
        Me.subShijisen.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subShijisen.Height = 1.844488!
        Me.subShijisen.Left = 3.937008!
        Me.subShijisen.Name = "subShijisen"
        Me.subShijisen.Top = 0!
        Me.subShijisen.Width = 2.755906!
        '
        'subSyokiKeisan
        '
        Me.subSyokiKeisan.Border.BottomColor = System.Drawing.Color.Black
        Me.subSyokiKeisan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subSyokiKeisan.Border.LeftColor = System.Drawing.Color.Black
        Me.subSyokiKeisan.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subSyokiKeisan.Border.RightColor = System.Drawing.Color.Black
        Me.subSyokiKeisan.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subSyokiKeisan.Border.TopColor = System.Drawing.Color.Black
        Me.subSyokiKeisan.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subSyokiKeisan.Height = 1.916667!
        Me.subSyokiKeisan.Left = 0!
        Me.subSyokiKeisan.Name = "subSyokiKeisan"
        Me.subSyokiKeisan.Top = 2.947917!
        Me.subSyokiKeisan.Width = 4.677083!
        '
        'subChidoTyouryokuKeisan
        '
        Me.subChidoTyouryokuKeisan.Border.BottomColor = System.Drawing.Color.Black
        Me.subChidoTyouryokuKeisan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subChidoTyouryokuKeisan.Border.LeftColor = System.Drawing.Color.Black
        Me.subChidoTyouryokuKeisan.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subChidoTyouryokuKeisan.Border.RightColor = System.Drawing.Color.Black
        Me.subChidoTyouryokuKeisan.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subChidoTyouryokuKeisan.Border.TopColor = System.Drawing.Color.Black
        Me.subChidoTyouryokuKeisan.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        Me.subChidoTyouryokuKeisan.Height = 1.697917!
        Me.subChidoTyouryokuKeisan.Left = 0!
        Me.subChidoTyouryokuKeisan.Name = "subChidoTyouryokuKeisan"
        Me.subChidoTyouryokuKeisan.Top = 4.979167!
        Me.subChidoTyouryokuKeisan.Width = 6.116469!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'PageSetup
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.7874016!
        Me.PageSettings.Margins.Top = 0.7874016!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 6.692914!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCyusyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
