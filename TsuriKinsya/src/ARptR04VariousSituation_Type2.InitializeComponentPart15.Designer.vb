Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.txtFiMax29.Top = 1.582375!
        Me.txtFiMax29.Width = 0.472441!
        Me.txtFiMax30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax30.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax30.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax30.Height = 0.1496063!
        Me.txtFiMax30.Left = 4.520833!
        Me.txtFiMax30.Name = "txtFiMax30"
        Me.txtFiMax30.Style = "text-align: center; "
        Me.txtFiMax30.Text = Nothing
        Me.txtFiMax30.Top = 1.582375!
        Me.txtFiMax30.Width = 0.472441!
        Me.txtFiMax31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax31.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax31.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax31.Height = 0.1496063!
        Me.txtFiMax31.Left = 5.010417!
        Me.txtFiMax31.Name = "txtFiMax31"
        Me.txtFiMax31.Style = "text-align: center; "
        Me.txtFiMax31.Text = Nothing
        Me.txtFiMax31.Top = 1.582375!
        Me.txtFiMax31.Width = 0.472441!
        Me.txtFiMax32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax32.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax32.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax32.Height = 0.1496063!
        Me.txtFiMax32.Left = 5.5!
        Me.txtFiMax32.Name = "txtFiMax32"
        Me.txtFiMax32.Style = "text-align: center; "
        Me.txtFiMax32.Text = Nothing
        Me.txtFiMax32.Top = 1.582375!
        Me.txtFiMax32.Width = 0.472441!
        Me.txtFiMax33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax33.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax33.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax33.Height = 0.1496063!
        Me.txtFiMax33.Left = 5.989583!
        Me.txtFiMax33.Name = "txtFiMax33"
        Me.txtFiMax33.Style = "text-align: center; "
        Me.txtFiMax33.Text = Nothing
        Me.txtFiMax33.Top = 1.582375!
        Me.txtFiMax33.Width = 0.472441!
        Me.txtFiMax34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax34.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax34.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax34.Height = 0.1496063!
        Me.txtFiMax34.Left = 6.479167!
        Me.txtFiMax34.Name = "txtFiMax34"
        Me.txtFiMax34.Style = "text-align: center; "
        Me.txtFiMax34.Text = Nothing
        Me.txtFiMax34.Top = 1.582375!
        Me.txtFiMax34.Width = 0.472441!
        Me.txtFiMax35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax35.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax35.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax35.Height = 0.1496063!
        Me.txtFiMax35.Left = 6.96875!
        Me.txtFiMax35.Name = "txtFiMax35"
        Me.txtFiMax35.Style = "text-align: center; "
        Me.txtFiMax35.Text = Nothing
        Me.txtFiMax35.Top = 1.582375!
        Me.txtFiMax35.Width = 0.472441!
        Me.txtFiMax36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax36.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax36.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax36.Height = 0.1496063!
        Me.txtFiMax36.Left = 7.458333!
        Me.txtFiMax36.Name = "txtFiMax36"
        Me.txtFiMax36.Style = "text-align: center; "
        Me.txtFiMax36.Text = Nothing
        Me.txtFiMax36.Top = 1.582375!
        Me.txtFiMax36.Width = 0.472441!
        Me.txtFiMax37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax37.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax37.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax37.Height = 0.1496063!
        Me.txtFiMax37.Left = 7.947917!
        Me.txtFiMax37.Name = "txtFiMax37"
        Me.txtFiMax37.Style = "text-align: center; "
        Me.txtFiMax37.Text = Nothing
        Me.txtFiMax37.Top = 1.582375!
        Me.txtFiMax37.Width = 0.472441!
        Me.txtFiMax38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax38.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax38.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax38.Height = 0.1496063!
        Me.txtFiMax38.Left = 8.4375!
        Me.txtFiMax38.Name = "txtFiMax38"
        Me.txtFiMax38.Style = "text-align: center; "
        Me.txtFiMax38.Text = Nothing
        Me.txtFiMax38.Top = 1.582375!
        Me.txtFiMax38.Width = 0.472441!
        Me.txtFiMax39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax39.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax39.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax39.Height = 0.1496063!
        Me.txtFiMax39.Left = 8.927083!
        Me.txtFiMax39.Name = "txtFiMax39"
        Me.txtFiMax39.Style = "text-align: center; "
        Me.txtFiMax39.Text = Nothing
        Me.txtFiMax39.Top = 1.582375!
        Me.txtFiMax39.Width = 0.472441!
        Me.txtFiMax40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax40.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax40.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax40.Height = 0.1496063!
        Me.txtFiMax40.Left = 9.416667!
        Me.txtFiMax40.Name = "txtFiMax40"
        Me.txtFiMax40.Style = "text-align: center; "
        Me.txtFiMax40.Text = Nothing
        Me.txtFiMax40.Top = 1.582375!
        Me.txtFiMax40.Width = 0.472441!
        Me.txtFiMax41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax41.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax41.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax41.Height = 0.1496063!
        Me.txtFiMax41.Left = 9.90625!
        Me.txtFiMax41.Name = "txtFiMax41"
        Me.txtFiMax41.Style = "text-align: center; "
        Me.txtFiMax41.Text = Nothing
        Me.txtFiMax41.Top = 1.582375!
        Me.txtFiMax41.Width = 0.472441!
        Me.TextBox103.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox103.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox103.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox103.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox103.Height = 0.1574803!
        Me.TextBox103.Left = 0!
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox103.Text = "φ(max)"
        Me.TextBox103.Top = 1.582375!
        Me.TextBox103.Width = 0.472441!
        Me.txtVMax42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax42.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax42.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax42.Height = 0.1496063!
        Me.txtVMax42.Left = 10.39583!
        Me.txtVMax42.Name = "txtVMax42"
        Me.txtVMax42.Style = "text-align: center; "
        Me.txtVMax42.Text = Nothing
        Me.txtVMax42.Top = 1.212673!
        Me.txtVMax42.Width = 0.472441!
        Me.txtPMax42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax42.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax42.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax42.Height = 0.1496063!
        Me.txtPMax42.Left = 10.39583!
        Me.txtPMax42.Name = "txtPMax42"
        Me.txtPMax42.Style = "text-align: center; "
        Me.txtPMax42.Text = Nothing
        Me.txtPMax42.Top = 1.402732!
        Me.txtPMax42.Width = 0.472441!
        Me.txtFiMax42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax42.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax42.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax42.Height = 0.1496063!
        Me.txtFiMax42.Left = 10.39583!
        Me.txtFiMax42.Name = "txtFiMax42"
        Me.txtFiMax42.Style = "text-align: center; "
        Me.txtFiMax42.Text = Nothing
        Me.txtFiMax42.Top = 1.582375!
        Me.txtFiMax42.Width = 0.472441!
        '
        'ARptR04VariousSituation_Type2
        '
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
                    "family: ""ＭＳ 明朝""; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-" & _
                    "set: 204; ", "Normal"))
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
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNoGF21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVMax21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPMax21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFiMax21, System.ComponentModel.ISupportInitialize).EndInit()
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

    End Sub

End Class
