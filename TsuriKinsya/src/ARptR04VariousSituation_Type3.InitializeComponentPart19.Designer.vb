Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.txtTNoGF24.Width = 0.472441!
        Me.txtTNoGF25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF25.Height = 0.1574803!
        Me.txtTNoGF25.Left = 2.072917!
        Me.txtTNoGF25.Name = "txtTNoGF25"
        Me.txtTNoGF25.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF25.Text = Nothing
        Me.txtTNoGF25.Top = 1.01497!
        Me.txtTNoGF25.Width = 0.472441!
        '
        'txtTNoGF26
        '
        Me.txtTNoGF26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF26.Height = 0.1574803!
        Me.txtTNoGF26.Left = 2.5625!
        Me.txtTNoGF26.Name = "txtTNoGF26"
        Me.txtTNoGF26.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF26.Text = Nothing
        Me.txtTNoGF26.Top = 1.01497!
        Me.txtTNoGF26.Width = 0.472441!
        '
        'txtTNoGF27
        '
        Me.txtTNoGF27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF27.Height = 0.1574803!
        Me.txtTNoGF27.Left = 3.052083!
        Me.txtTNoGF27.Name = "txtTNoGF27"
        Me.txtTNoGF27.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF27.Text = Nothing
        Me.txtTNoGF27.Top = 1.01497!
        Me.txtTNoGF27.Width = 0.472441!
        '
        'txtTNoGF28
        '
        Me.txtTNoGF28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF28.Height = 0.1574803!
        Me.txtTNoGF28.Left = 3.541667!
        Me.txtTNoGF28.Name = "txtTNoGF28"
        Me.txtTNoGF28.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF28.Text = Nothing
        Me.txtTNoGF28.Top = 1.01497!
        Me.txtTNoGF28.Width = 0.472441!
        '
        'txtTNoGF29
        '
        Me.txtTNoGF29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF29.Height = 0.1574803!
        Me.txtTNoGF29.Left = 4.03125!
        Me.txtTNoGF29.Name = "txtTNoGF29"
        Me.txtTNoGF29.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF29.Text = Nothing
        Me.txtTNoGF29.Top = 1.01497!
        Me.txtTNoGF29.Width = 0.472441!
        '
        'txtTNoGF30
        '
        Me.txtTNoGF30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF30.Height = 0.1574803!
        Me.txtTNoGF30.Left = 4.520833!
        Me.txtTNoGF30.Name = "txtTNoGF30"
        Me.txtTNoGF30.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF30.Text = Nothing
        Me.txtTNoGF30.Top = 1.01497!
        Me.txtTNoGF30.Width = 0.472441!
        '
        'txtTNoGF31
        '
        Me.txtTNoGF31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF31.Height = 0.1574803!
        Me.txtTNoGF31.Left = 5.010417!
        Me.txtTNoGF31.Name = "txtTNoGF31"
        Me.txtTNoGF31.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF31.Text = Nothing
        Me.txtTNoGF31.Top = 1.01497!
        Me.txtTNoGF31.Width = 0.472441!
        '
        'txtTNoGF32
        '
        Me.txtTNoGF32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF32.Height = 0.1574803!
        Me.txtTNoGF32.Left = 5.5!
        Me.txtTNoGF32.Name = "txtTNoGF32"
        Me.txtTNoGF32.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF32.Text = Nothing
        Me.txtTNoGF32.Top = 1.01497!
        Me.txtTNoGF32.Width = 0.472441!
        '
        'txtTNoGF33
        '
        Me.txtTNoGF33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF33.Height = 0.1574803!
        Me.txtTNoGF33.Left = 5.989583!
        Me.txtTNoGF33.Name = "txtTNoGF33"
        Me.txtTNoGF33.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF33.Text = Nothing
        Me.txtTNoGF33.Top = 1.01497!
        Me.txtTNoGF33.Width = 0.472441!
        '
        'txtTNoGF34
        '
        Me.txtTNoGF34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF34.Height = 0.1574803!
        Me.txtTNoGF34.Left = 6.479167!
        Me.txtTNoGF34.Name = "txtTNoGF34"
        Me.txtTNoGF34.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF34.Text = Nothing
        Me.txtTNoGF34.Top = 1.01497!
        Me.txtTNoGF34.Width = 0.472441!
        '
        'txtTNoGF35
        '
        Me.txtTNoGF35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF35.Height = 0.1574803!
        Me.txtTNoGF35.Left = 6.96875!
        Me.txtTNoGF35.Name = "txtTNoGF35"
        Me.txtTNoGF35.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF35.Text = Nothing
        Me.txtTNoGF35.Top = 1.01497!
        Me.txtTNoGF35.Width = 0.472441!
        '
        'txtTNoGF36
        '
        Me.txtTNoGF36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF36.Height = 0.1574803!
        Me.txtTNoGF36.Left = 7.458333!
        Me.txtTNoGF36.Name = "txtTNoGF36"
        Me.txtTNoGF36.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF36.Text = Nothing
        Me.txtTNoGF36.Top = 1.01497!
        Me.txtTNoGF36.Width = 0.472441!
        '
        'txtTNoGF37
        '
        Me.txtTNoGF37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF37.Height = 0.1574803!
        Me.txtTNoGF37.Left = 7.947917!
        Me.txtTNoGF37.Name = "txtTNoGF37"
        Me.txtTNoGF37.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF37.Text = Nothing
        Me.txtTNoGF37.Top = 1.01497!
        Me.txtTNoGF37.Width = 0.472441!
        '
        'txtTNoGF38
        '
        Me.txtTNoGF38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF38.Height = 0.1574803!
        Me.txtTNoGF38.Left = 8.4375!
        Me.txtTNoGF38.Name = "txtTNoGF38"
        Me.txtTNoGF38.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF38.Text = Nothing
        Me.txtTNoGF38.Top = 1.01497!
        Me.txtTNoGF38.Width = 0.472441!
        '
        'TextBox77
        '
        Me.TextBox77.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox77.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox77.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox77.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox77.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox77.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox77.Height = 0.1574803!
        Me.TextBox77.Left = 0!
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Style = "text-align: center; "
        Me.TextBox77.Text = "No."
        Me.TextBox77.Top = 1.01497!
        Me.TextBox77.Width = 0.472441!
        '
        'txtTNoGF39
        '
        Me.txtTNoGF39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF39.Height = 0.1574803!
        Me.txtTNoGF39.Left = 8.927083!
        Me.txtTNoGF39.Name = "txtTNoGF39"
        Me.txtTNoGF39.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF39.Text = Nothing
        Me.txtTNoGF39.Top = 1.01497!
        Me.txtTNoGF39.Width = 0.472441!
        '
        'txtTNoGF40
        '
        Me.txtTNoGF40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF40.Height = 0.1574803!
        Me.txtTNoGF40.Left = 9.416667!
        Me.txtTNoGF40.Name = "txtTNoGF40"
        Me.txtTNoGF40.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF40.Text = Nothing
        Me.txtTNoGF40.Top = 1.01497!
        Me.txtTNoGF40.Width = 0.472441!
        '
        'txtTNoGF41
        '
        Me.txtTNoGF41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF41.Height = 0.1574803!
        Me.txtTNoGF41.Left = 9.90625!
        Me.txtTNoGF41.Name = "txtTNoGF41"
        Me.txtTNoGF41.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF41.Text = Nothing
        Me.txtTNoGF41.Top = 1.01497!
        Me.txtTNoGF41.Width = 0.472441!
        '
        'txtTNoGF42
        '
        Me.txtTNoGF42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNoGF42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNoGF42.Height = 0.1574803!
        Me.txtTNoGF42.Left = 10.39583!
        Me.txtTNoGF42.Name = "txtTNoGF42"
        Me.txtTNoGF42.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNoGF42.Text = Nothing
        Me.txtTNoGF42.Top = 1.01497!
        Me.txtTNoGF42.Width = 0.472441!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0!
        Me.Line15.Left = 0!
        Me.Line15.LineWeight = 3.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 1.759934!
        Me.Line15.Width = 10.90158!
        Me.Line15.X1 = 0!
        Me.Line15.X2 = 10.90158!
        Me.Line15.Y1 = 1.759934!
        Me.Line15.Y2 = 1.759934!
        '
        'txtFiMax22
        '
        Me.txtFiMax22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax22.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax22.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax22.Height = 0.1496063!
        Me.txtFiMax22.Left = 0.6041667!
        Me.txtFiMax22.Name = "txtFiMax22"
        Me.txtFiMax22.Style = "text-align: center; "
        Me.txtFiMax22.Text = Nothing
        Me.txtFiMax22.Top = 1.582375!
        Me.txtFiMax22.Width = 0.472441!
        '
        'txtFiMax23
        '
        Me.txtFiMax23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax23.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax23.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax23.Height = 0.1496063!
        Me.txtFiMax23.Left = 1.09375!
        Me.txtFiMax23.Name = "txtFiMax23"
        Me.txtFiMax23.Style = "text-align: center; "
        Me.txtFiMax23.Text = Nothing
        Me.txtFiMax23.Top = 1.582375!
        Me.txtFiMax23.Width = 0.472441!
        '
        'txtFiMax24
        '
        Me.txtFiMax24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax24.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax24.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax24.Height = 0.1496063!
        Me.txtFiMax24.Left = 1.583333!
        Me.txtFiMax24.Name = "txtFiMax24"
        Me.txtFiMax24.Style = "text-align: center; "
        Me.txtFiMax24.Text = Nothing
        Me.txtFiMax24.Top = 1.582375!
        Me.txtFiMax24.Width = 0.472441!
        '
        'txtFiMax25
        '
        Me.txtFiMax25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax25.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax25.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax25.Height = 0.1496063!
        Me.txtFiMax25.Left = 2.072917!
        Me.txtFiMax25.Name = "txtFiMax25"
        Me.txtFiMax25.Style = "text-align: center; "
        Me.txtFiMax25.Text = Nothing
        Me.txtFiMax25.Top = 1.582375!
        Me.txtFiMax25.Width = 0.472441!
        '
        'txtFiMax26
        '
        Me.txtFiMax26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax26.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax26.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax26.Height = 0.1496063!
        Me.txtFiMax26.Left = 2.5625!
        Me.txtFiMax26.Name = "txtFiMax26"
        Me.txtFiMax26.Style = "text-align: center; "
        Me.txtFiMax26.Text = Nothing
        Me.txtFiMax26.Top = 1.582375!
        Me.txtFiMax26.Width = 0.472441!
        '
        'txtFiMax27
        '
        Me.txtFiMax27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax27.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax27.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax27.Height = 0.1496063!
        Me.txtFiMax27.Left = 3.052083!
        Me.txtFiMax27.Name = "txtFiMax27"
        Me.txtFiMax27.Style = "text-align: center; "
        Me.txtFiMax27.Text = Nothing
        Me.txtFiMax27.Top = 1.582375!
        Me.txtFiMax27.Width = 0.472441!
        '
        'txtFiMax28
        '
        Me.txtFiMax28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax28.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax28.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax28.Height = 0.1496063!
        Me.txtFiMax28.Left = 3.541667!
        Me.txtFiMax28.Name = "txtFiMax28"
        Me.txtFiMax28.Style = "text-align: center; "
        Me.txtFiMax28.Text = Nothing
        Me.txtFiMax28.Top = 1.582375!
        Me.txtFiMax28.Width = 0.472441!
        '
        'txtFiMax29
        '
        Me.txtFiMax29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax29.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax29.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax29.Height = 0.1496063!
        Me.txtFiMax29.Left = 4.03125!
        Me.txtFiMax29.Name = "txtFiMax29"
        Me.txtFiMax29.Style = "text-align: center; "
        Me.txtFiMax29.Text = Nothing
        Me.txtFiMax29.Top = 1.582375!
        Me.txtFiMax29.Width = 0.472441!
        '
        'txtFiMax30
        '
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
        '
        'txtFiMax31
        '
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
        '
        'txtFiMax32
        '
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
        '
        'txtFiMax33
        '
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
        '
        'txtFiMax34
        '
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
        '
        'txtFiMax35
        '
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
        '
        'txtFiMax36
        '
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
        '
        'txtFiMax37
        '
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
        '
        'txtFiMax38
        '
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
        '
        'txtFiMax39
        '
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
        '
        'txtFiMax40
        '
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
        '
        'txtFiMax41
        '
        Me.txtFiMax41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax41.Border.RightColor = System.Drawing.Color.Black
    End Sub
End Class
