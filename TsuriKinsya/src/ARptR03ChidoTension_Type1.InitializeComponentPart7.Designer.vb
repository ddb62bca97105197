Partial Public Class ARptR03ChidoTension_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtTNoGF14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF14.Height = 0.1574803!
        Me.txtTNoGF14.Left = 6.96875!
        Me.txtTNoGF14.Name = "txtTNoGF14"
        Me.txtTNoGF14.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF14.Text = Nothing
        Me.txtTNoGF14.Top = 0.2418799!
        Me.txtTNoGF14.Width = 0.472441!
        '
        'txtTNoGF15
        '
        Me.txtTNoGF15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF15.Height = 0.1574803!
        Me.txtTNoGF15.Left = 7.458333!
        Me.txtTNoGF15.Name = "txtTNoGF15"
        Me.txtTNoGF15.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF15.Text = Nothing
        Me.txtTNoGF15.Top = 0.2418799!
        Me.txtTNoGF15.Width = 0.472441!
        '
        'txtTNoGF16
        '
        Me.txtTNoGF16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF16.Height = 0.1574803!
        Me.txtTNoGF16.Left = 7.947917!
        Me.txtTNoGF16.Name = "txtTNoGF16"
        Me.txtTNoGF16.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF16.Text = Nothing
        Me.txtTNoGF16.Top = 0.2418799!
        Me.txtTNoGF16.Width = 0.472441!
        '
        'txtTNoGF17
        '
        Me.txtTNoGF17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF17.Height = 0.1574803!
        Me.txtTNoGF17.Left = 8.4375!
        Me.txtTNoGF17.Name = "txtTNoGF17"
        Me.txtTNoGF17.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF17.Text = Nothing
        Me.txtTNoGF17.Top = 0.2418799!
        Me.txtTNoGF17.Width = 0.472441!
        '
        'TextBox20
        '
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Height = 0.1574803!
        Me.TextBox20.Left = 0.0!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: center; "
        Me.TextBox20.Text = "No."
        Me.TextBox20.Top = 0.2418799!
        Me.TextBox20.Width = 0.472441!
        '
        'txtTNoGF18
        '
        Me.txtTNoGF18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF18.Height = 0.1574803!
        Me.txtTNoGF18.Left = 8.927083!
        Me.txtTNoGF18.Name = "txtTNoGF18"
        Me.txtTNoGF18.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF18.Text = Nothing
        Me.txtTNoGF18.Top = 0.2418799!
        Me.txtTNoGF18.Width = 0.472441!
        '
        'txtTNoGF19
        '
        Me.txtTNoGF19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF19.Height = 0.1574803!
        Me.txtTNoGF19.Left = 9.416667!
        Me.txtTNoGF19.Name = "txtTNoGF19"
        Me.txtTNoGF19.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF19.Text = Nothing
        Me.txtTNoGF19.Top = 0.2418799!
        Me.txtTNoGF19.Width = 0.472441!
        '
        'txtTNoGF20
        '
        Me.txtTNoGF20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF20.Height = 0.1574803!
        Me.txtTNoGF20.Left = 9.90625!
        Me.txtTNoGF20.Name = "txtTNoGF20"
        Me.txtTNoGF20.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF20.Text = Nothing
        Me.txtTNoGF20.Top = 0.2418799!
        Me.txtTNoGF20.Width = 0.472441!
        '
        'txtTNoGF21
        '
        Me.txtTNoGF21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF21.Height = 0.1574803!
        Me.txtTNoGF21.Left = 10.39583!
        Me.txtTNoGF21.Name = "txtTNoGF21"
        Me.txtTNoGF21.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF21.Text = Nothing
        Me.txtTNoGF21.Top = 0.2418799!
        Me.txtTNoGF21.Width = 0.472441!
        '
        'ARptR03ChidoTension_Type1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" & _
                    "mily: ""ＭＳ 明朝""; font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 2" & _
                    "04; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtMainTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsa21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsb21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLineNameTCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKentouJyoutai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExplain3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtDipMax01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDipMax20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLmax20, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
