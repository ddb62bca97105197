Partial Public Class ARptR04VariousSituation_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtFiMax07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax07.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax07.Height = 0.1496063!
        Me.txtFiMax07.Left = 3.541667!
        Me.txtFiMax07.Name = "txtFiMax07"
        Me.txtFiMax07.Style = "text-align: center; "
        Me.txtFiMax07.Text = Nothing
        Me.txtFiMax07.Top = 0.8092854!
        Me.txtFiMax07.Width = 0.472441!
        Me.txtFiMax08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax08.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax08.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax08.Height = 0.1496063!
        Me.txtFiMax08.Left = 4.03125!
        Me.txtFiMax08.Name = "txtFiMax08"
        Me.txtFiMax08.Style = "text-align: center; "
        Me.txtFiMax08.Text = Nothing
        Me.txtFiMax08.Top = 0.8092854!
        Me.txtFiMax08.Width = 0.472441!
        Me.txtFiMax09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax09.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax09.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax09.Height = 0.1496063!
        Me.txtFiMax09.Left = 4.520833!
        Me.txtFiMax09.Name = "txtFiMax09"
        Me.txtFiMax09.Style = "text-align: center; "
        Me.txtFiMax09.Text = Nothing
        Me.txtFiMax09.Top = 0.8092854!
        Me.txtFiMax09.Width = 0.472441!
        Me.txtFiMax10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax10.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax10.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax10.Height = 0.1496063!
        Me.txtFiMax10.Left = 5.010417!
        Me.txtFiMax10.Name = "txtFiMax10"
        Me.txtFiMax10.Style = "text-align: center; "
        Me.txtFiMax10.Text = Nothing
        Me.txtFiMax10.Top = 0.8092854!
        Me.txtFiMax10.Width = 0.472441!
        Me.txtFiMax11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax11.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax11.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax11.Height = 0.1496063!
        Me.txtFiMax11.Left = 5.5!
        Me.txtFiMax11.Name = "txtFiMax11"
        Me.txtFiMax11.Style = "text-align: center; "
        Me.txtFiMax11.Text = Nothing
        Me.txtFiMax11.Top = 0.8092854!
        Me.txtFiMax11.Width = 0.472441!
        Me.txtFiMax12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax12.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax12.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax12.Height = 0.1496063!
        Me.txtFiMax12.Left = 5.989583!
        Me.txtFiMax12.Name = "txtFiMax12"
        Me.txtFiMax12.Style = "text-align: center; "
        Me.txtFiMax12.Text = Nothing
        Me.txtFiMax12.Top = 0.8092854!
        Me.txtFiMax12.Width = 0.472441!
        Me.txtFiMax13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax13.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax13.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax13.Height = 0.1496063!
        Me.txtFiMax13.Left = 6.479167!
        Me.txtFiMax13.Name = "txtFiMax13"
        Me.txtFiMax13.Style = "text-align: center; "
        Me.txtFiMax13.Text = Nothing
        Me.txtFiMax13.Top = 0.8092854!
        Me.txtFiMax13.Width = 0.472441!
        Me.txtFiMax14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax14.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax14.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax14.Height = 0.1496063!
        Me.txtFiMax14.Left = 6.96875!
        Me.txtFiMax14.Name = "txtFiMax14"
        Me.txtFiMax14.Style = "text-align: center; "
        Me.txtFiMax14.Text = Nothing
        Me.txtFiMax14.Top = 0.8092854!
        Me.txtFiMax14.Width = 0.472441!
        Me.txtFiMax15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax15.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax15.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax15.Height = 0.1496063!
        Me.txtFiMax15.Left = 7.458333!
        Me.txtFiMax15.Name = "txtFiMax15"
        Me.txtFiMax15.Style = "text-align: center; "
        Me.txtFiMax15.Text = Nothing
        Me.txtFiMax15.Top = 0.8092854!
        Me.txtFiMax15.Width = 0.472441!
        Me.txtFiMax16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax16.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax16.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax16.Height = 0.1496063!
        Me.txtFiMax16.Left = 7.947917!
        Me.txtFiMax16.Name = "txtFiMax16"
        Me.txtFiMax16.Style = "text-align: center; "
        Me.txtFiMax16.Text = Nothing
        Me.txtFiMax16.Top = 0.8092854!
        Me.txtFiMax16.Width = 0.472441!
        Me.txtFiMax17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax17.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax17.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax17.Height = 0.1496063!
        Me.txtFiMax17.Left = 8.4375!
        Me.txtFiMax17.Name = "txtFiMax17"
        Me.txtFiMax17.Style = "text-align: center; "
        Me.txtFiMax17.Text = Nothing
        Me.txtFiMax17.Top = 0.8092854!
        Me.txtFiMax17.Width = 0.472441!
        Me.txtFiMax18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax18.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax18.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax18.Height = 0.1496063!
        Me.txtFiMax18.Left = 8.927083!
        Me.txtFiMax18.Name = "txtFiMax18"
        Me.txtFiMax18.Style = "text-align: center; "
        Me.txtFiMax18.Text = Nothing
        Me.txtFiMax18.Top = 0.8092854!
        Me.txtFiMax18.Width = 0.472441!
        Me.txtFiMax19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax19.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax19.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax19.Height = 0.1496063!
        Me.txtFiMax19.Left = 9.416667!
        Me.txtFiMax19.Name = "txtFiMax19"
        Me.txtFiMax19.Style = "text-align: center; "
        Me.txtFiMax19.Text = Nothing
        Me.txtFiMax19.Top = 0.8092854!
        Me.txtFiMax19.Width = 0.472441!
        Me.txtFiMax20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax20.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax20.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax20.Height = 0.1496063!
        Me.txtFiMax20.Left = 9.90625!
        Me.txtFiMax20.Name = "txtFiMax20"
        Me.txtFiMax20.Style = "text-align: center; "
        Me.txtFiMax20.Text = Nothing
        Me.txtFiMax20.Top = 0.8092854!
        Me.txtFiMax20.Width = 0.472441!
        Me.TextBox26.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Height = 0.1574803!
        Me.TextBox26.Left = 0!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "text-align: center; font-size: 9pt; "
        Me.TextBox26.Text = "φ(max)"
        Me.TextBox26.Top = 0.8092855!
        Me.TextBox26.Width = 0.472441!
        Me.txtVMax21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax21.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax21.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax21.Height = 0.1496063!
        Me.txtVMax21.Left = 10.39583!
        Me.txtVMax21.Name = "txtVMax21"
        Me.txtVMax21.Style = "text-align: center; "
        Me.txtVMax21.Text = Nothing
        Me.txtVMax21.Top = 0.4395833!
        Me.txtVMax21.Width = 0.472441!
        Me.txtPMax21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPMax21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPMax21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax21.Border.RightColor = System.Drawing.Color.Black
        Me.txtPMax21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax21.Border.TopColor = System.Drawing.Color.Black
        Me.txtPMax21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPMax21.Height = 0.1496063!
        Me.txtPMax21.Left = 10.39583!
        Me.txtPMax21.Name = "txtPMax21"
        Me.txtPMax21.Style = "text-align: center; "
        Me.txtPMax21.Text = Nothing
        Me.txtPMax21.Top = 0.6296427!
        Me.txtPMax21.Width = 0.472441!
        Me.txtFiMax21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax21.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax21.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax21.Height = 0.1496063!
        Me.txtFiMax21.Left = 10.39583!
        Me.txtFiMax21.Name = "txtFiMax21"
        Me.txtFiMax21.Style = "text-align: center; "
        Me.txtFiMax21.Text = Nothing
        Me.txtFiMax21.Top = 0.8092854!
        Me.txtFiMax21.Width = 0.472441!
        '
        'ARptR04VariousSituation_Type1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fam" & _
                    "ily: ""ＭＳ 明朝""; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 2" & _
                    "04; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
