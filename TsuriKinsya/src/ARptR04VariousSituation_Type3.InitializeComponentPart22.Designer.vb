Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.txtFiMax49.Width = 0.472441!
        Me.txtFiMax50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax50.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax50.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax50.Height = 0.1496063!
        Me.txtFiMax50.Left = 4.03125!
        Me.txtFiMax50.Name = "txtFiMax50"
        Me.txtFiMax50.Style = "text-align: center; "
        Me.txtFiMax50.Text = Nothing
        Me.txtFiMax50.Top = 2.350256!
        Me.txtFiMax50.Width = 0.472441!
        Me.txtFiMax51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax51.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax51.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax51.Height = 0.1496063!
        Me.txtFiMax51.Left = 4.520833!
        Me.txtFiMax51.Name = "txtFiMax51"
        Me.txtFiMax51.Style = "text-align: center; "
        Me.txtFiMax51.Text = Nothing
        Me.txtFiMax51.Top = 2.350256!
        Me.txtFiMax51.Width = 0.472441!
        Me.txtFiMax52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax52.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax52.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax52.Height = 0.1496063!
        Me.txtFiMax52.Left = 5.010417!
        Me.txtFiMax52.Name = "txtFiMax52"
        Me.txtFiMax52.Style = "text-align: center; "
        Me.txtFiMax52.Text = Nothing
        Me.txtFiMax52.Top = 2.350256!
        Me.txtFiMax52.Width = 0.472441!
        Me.txtFiMax53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax53.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax53.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax53.Height = 0.1496063!
        Me.txtFiMax53.Left = 5.5!
        Me.txtFiMax53.Name = "txtFiMax53"
        Me.txtFiMax53.Style = "text-align: center; "
        Me.txtFiMax53.Text = Nothing
        Me.txtFiMax53.Top = 2.350256!
        Me.txtFiMax53.Width = 0.472441!
        Me.txtFiMax54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax54.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax54.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax54.Height = 0.1496063!
        Me.txtFiMax54.Left = 5.989583!
        Me.txtFiMax54.Name = "txtFiMax54"
        Me.txtFiMax54.Style = "text-align: center; "
        Me.txtFiMax54.Text = Nothing
        Me.txtFiMax54.Top = 2.350256!
        Me.txtFiMax54.Width = 0.472441!
        Me.txtFiMax55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax55.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax55.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax55.Height = 0.1496063!
        Me.txtFiMax55.Left = 6.479167!
        Me.txtFiMax55.Name = "txtFiMax55"
        Me.txtFiMax55.Style = "text-align: center; "
        Me.txtFiMax55.Text = Nothing
        Me.txtFiMax55.Top = 2.350256!
        Me.txtFiMax55.Width = 0.472441!
        Me.txtFiMax56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax56.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax56.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax56.Height = 0.1496063!
        Me.txtFiMax56.Left = 6.96875!
        Me.txtFiMax56.Name = "txtFiMax56"
        Me.txtFiMax56.Style = "text-align: center; "
        Me.txtFiMax56.Text = Nothing
        Me.txtFiMax56.Top = 2.350256!
        Me.txtFiMax56.Width = 0.472441!
        Me.txtFiMax57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax57.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax57.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax57.Height = 0.1496063!
        Me.txtFiMax57.Left = 7.458333!
        Me.txtFiMax57.Name = "txtFiMax57"
        Me.txtFiMax57.Style = "text-align: center; "
        Me.txtFiMax57.Text = Nothing
        Me.txtFiMax57.Top = 2.350256!
        Me.txtFiMax57.Width = 0.472441!
        Me.txtFiMax58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax58.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax58.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax58.Height = 0.1496063!
        Me.txtFiMax58.Left = 7.947917!
        Me.txtFiMax58.Name = "txtFiMax58"
        Me.txtFiMax58.Style = "text-align: center; "
        Me.txtFiMax58.Text = Nothing
        Me.txtFiMax58.Top = 2.350256!
        Me.txtFiMax58.Width = 0.472441!
        Me.txtFiMax59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax59.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax59.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax59.Height = 0.1496063!
        Me.txtFiMax59.Left = 8.4375!
        Me.txtFiMax59.Name = "txtFiMax59"
        Me.txtFiMax59.Style = "text-align: center; "
        Me.txtFiMax59.Text = Nothing
        Me.txtFiMax59.Top = 2.350256!
        Me.txtFiMax59.Width = 0.472441!
        Me.txtFiMax60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax60.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax60.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax60.Height = 0.1496063!
        Me.txtFiMax60.Left = 8.927083!
        Me.txtFiMax60.Name = "txtFiMax60"
        Me.txtFiMax60.Style = "text-align: center; "
        Me.txtFiMax60.Text = Nothing
        Me.txtFiMax60.Top = 2.350256!
        Me.txtFiMax60.Width = 0.472441!
        Me.txtFiMax61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax61.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax61.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax61.Height = 0.1496063!
        Me.txtFiMax61.Left = 9.416667!
        Me.txtFiMax61.Name = "txtFiMax61"
        Me.txtFiMax61.Style = "text-align: center; "
        Me.txtFiMax61.Text = Nothing
        Me.txtFiMax61.Top = 2.350256!
        Me.txtFiMax61.Width = 0.472441!
        Me.txtFiMax62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax62.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax62.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax62.Height = 0.1496063!
        Me.txtFiMax62.Left = 9.90625!
        Me.txtFiMax62.Name = "txtFiMax62"
        Me.txtFiMax62.Style = "text-align: center; "
        Me.txtFiMax62.Text = Nothing
        Me.txtFiMax62.Top = 2.350256!
        Me.txtFiMax62.Width = 0.472441!
        Me.TextBox113.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Height = 0.1574803!
        Me.TextBox113.Left = 0.0!
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox113.Text = "φ(max)"
        Me.TextBox113.Top = 2.350256!
        Me.TextBox113.Width = 0.472441!
        Me.txtVMax63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax63.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax63.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax63.Height = 0.1496063!
        Me.txtVMax63.Left = 10.39583!
        Me.txtVMax63.Name = "txtVMax63"
        Me.txtVMax63.Style = "text-align: center; "
        Me.txtVMax63.Text = Nothing
        Me.txtVMax63.Top = 1.980554!
        Me.txtVMax63.Width = 0.472441!
        Me.txtPMax63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax63.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax63.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax63.Height = 0.1496063!
        Me.txtPMax63.Left = 10.39583!
        Me.txtPMax63.Name = "txtPMax63"
        Me.txtPMax63.Style = "text-align: center; "
        Me.txtPMax63.Text = Nothing
        Me.txtPMax63.Top = 2.170613!
        Me.txtPMax63.Width = 0.472441!
        Me.txtFiMax63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax63.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax63.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax63.Height = 0.1496063!
        Me.txtFiMax63.Left = 10.39583!
        Me.txtFiMax63.Name = "txtFiMax63"
        Me.txtFiMax63.Style = "text-align: center; "
        Me.txtFiMax63.Text = Nothing
        Me.txtFiMax63.Top = 2.350256!
        Me.txtFiMax63.Width = 0.472441!
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-" & _
                    "family: ""ＭＳ 明朝""; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-s" & _
                    "et: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFI42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSia63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSib63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH56, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
