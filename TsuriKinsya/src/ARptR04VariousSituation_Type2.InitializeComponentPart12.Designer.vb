Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''''<summary>
    '''''Required method for Designer support - do not modify
    '''''the contents of this method with the code editor.
    '''''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.txtFI23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI23.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI23.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI23.Height = 0.1496063!
        Me.txtFI23.Left = 1.09375!
        Me.txtFI23.Name = "txtFI23"
        Me.txtFI23.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI23.Text = Nothing
        Me.txtFI23.Top = 2.488222!
        Me.txtFI23.Width = 0.472441!
        '
        'txtFI24
        '
        Me.txtFI24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI24.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI24.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI24.Height = 0.1496063!
        Me.txtFI24.Left = 1.583333!
        Me.txtFI24.Name = "txtFI24"
        Me.txtFI24.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI24.Text = Nothing
        Me.txtFI24.Top = 2.488222!
        Me.txtFI24.Width = 0.472441!
        '
        'txtFI25
        '
        Me.txtFI25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI25.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI25.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI25.Height = 0.1496063!
        Me.txtFI25.Left = 2.072917!
        Me.txtFI25.Name = "txtFI25"
        Me.txtFI25.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI25.Text = Nothing
        Me.txtFI25.Top = 2.488222!
        Me.txtFI25.Width = 0.472441!
        '
        'txtFI26
        '
        Me.txtFI26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI26.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI26.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI26.Height = 0.1496063!
        Me.txtFI26.Left = 2.5625!
        Me.txtFI26.Name = "txtFI26"
        Me.txtFI26.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI26.Text = Nothing
        Me.txtFI26.Top = 2.488222!
        Me.txtFI26.Width = 0.472441!
        '
        'txtFI27
        '
        Me.txtFI27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI27.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI27.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI27.Height = 0.1496063!
        Me.txtFI27.Left = 3.052083!
        Me.txtFI27.Name = "txtFI27"
        Me.txtFI27.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI27.Text = Nothing
        Me.txtFI27.Top = 2.488222!
        Me.txtFI27.Width = 0.472441!
        '
        'txtFI28
        '
        Me.txtFI28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI28.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI28.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI28.Height = 0.1496063!
        Me.txtFI28.Left = 3.541667!
        Me.txtFI28.Name = "txtFI28"
        Me.txtFI28.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI28.Text = Nothing
        Me.txtFI28.Top = 2.488222!
        Me.txtFI28.Width = 0.472441!
        '
        'txtFI29
        '
        Me.txtFI29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI29.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI29.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI29.Height = 0.1496063!
        Me.txtFI29.Left = 4.03125!
        Me.txtFI29.Name = "txtFI29"
        Me.txtFI29.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI29.Text = Nothing
        Me.txtFI29.Top = 2.488222!
        Me.txtFI29.Width = 0.472441!
        '
        'txtFI30
        '
        Me.txtFI30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI30.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI30.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI30.Height = 0.1496063!
        Me.txtFI30.Left = 4.520833!
        Me.txtFI30.Name = "txtFI30"
        Me.txtFI30.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI30.Text = Nothing
        Me.txtFI30.Top = 2.488222!
        Me.txtFI30.Width = 0.472441!
        '
        'txtFI31
        '
        Me.txtFI31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI31.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI31.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI31.Height = 0.1496063!
        Me.txtFI31.Left = 5.010417!
        Me.txtFI31.Name = "txtFI31"
        Me.txtFI31.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI31.Text = Nothing
        Me.txtFI31.Top = 2.488222!
        Me.txtFI31.Width = 0.472441!
        '
        'txtFI32
        '
        Me.txtFI32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI32.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI32.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI32.Height = 0.1496063!
        Me.txtFI32.Left = 5.5!
        Me.txtFI32.Name = "txtFI32"
        Me.txtFI32.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI32.Text = Nothing
        Me.txtFI32.Top = 2.488222!
        Me.txtFI32.Width = 0.472441!
        '
        'txtFI33
        '
        Me.txtFI33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI33.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI33.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI33.Height = 0.1496063!
        Me.txtFI33.Left = 5.989583!
        Me.txtFI33.Name = "txtFI33"
        Me.txtFI33.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI33.Text = Nothing
        Me.txtFI33.Top = 2.488222!
        Me.txtFI33.Width = 0.472441!
        '
        'txtFI34
        '
        Me.txtFI34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI34.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI34.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI34.Height = 0.1496063!
        Me.txtFI34.Left = 6.479167!
        Me.txtFI34.Name = "txtFI34"
        Me.txtFI34.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI34.Text = Nothing
        Me.txtFI34.Top = 2.488222!
        Me.txtFI34.Width = 0.472441!
        '
        'txtFI35
        '
        Me.txtFI35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI35.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI35.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI35.Height = 0.1496063!
        Me.txtFI35.Left = 6.96875!
        Me.txtFI35.Name = "txtFI35"
        Me.txtFI35.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI35.Text = Nothing
        Me.txtFI35.Top = 2.488222!
        Me.txtFI35.Width = 0.472441!
        '
        'txtFI36
        '
        Me.txtFI36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI36.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI36.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI36.Height = 0.1496063!
        Me.txtFI36.Left = 7.458334!
        Me.txtFI36.Name = "txtFI36"
        Me.txtFI36.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI36.Text = Nothing
        Me.txtFI36.Top = 2.488222!
        Me.txtFI36.Width = 0.472441!
        '
        'txtFI37
        '
        Me.txtFI37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI37.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI37.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI37.Height = 0.1496063!
        Me.txtFI37.Left = 7.947917!
        Me.txtFI37.Name = "txtFI37"
        Me.txtFI37.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI37.Text = Nothing
        Me.txtFI37.Top = 2.488222!
        Me.txtFI37.Width = 0.472441!
        '
        'txtFI38
        '
        Me.txtFI38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI38.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI38.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI38.Height = 0.1496063!
        Me.txtFI38.Left = 8.4375!
        Me.txtFI38.Name = "txtFI38"
        Me.txtFI38.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI38.Text = Nothing
        Me.txtFI38.Top = 2.488222!
        Me.txtFI38.Width = 0.472441!
        '
        'txtFI39
        '
        Me.txtFI39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI39.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI39.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI39.Height = 0.1496063!
        Me.txtFI39.Left = 8.927083!
        Me.txtFI39.Name = "txtFI39"
        Me.txtFI39.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI39.Text = Nothing
        Me.txtFI39.Top = 2.488222!
        Me.txtFI39.Width = 0.472441!
        '
        'txtFI40
        '
        Me.txtFI40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI40.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI40.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI40.Height = 0.1496063!
        Me.txtFI40.Left = 9.416667!
        Me.txtFI40.Name = "txtFI40"
        Me.txtFI40.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI40.Text = Nothing
        Me.txtFI40.Top = 2.488222!
        Me.txtFI40.Width = 0.472441!
        '
        'txtFI41
        '
        Me.txtFI41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI41.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI41.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI41.Height = 0.1496063!
        Me.txtFI41.Left = 9.906252!
        Me.txtFI41.Name = "txtFI41"
        Me.txtFI41.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI41.Text = Nothing
        Me.txtFI41.Top = 2.488222!
        Me.txtFI41.Width = 0.472441!
        '
        'txtFI42
        '
        Me.txtFI42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI42.Border.RightColor = System.Drawing.Color.Black
        Me.txtFI42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI42.Border.TopColor = System.Drawing.Color.Black
        Me.txtFI42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI42.Height = 0.1496063!
        Me.txtFI42.Left = 10.39583!
        Me.txtFI42.Name = "txtFI42"
        Me.txtFI42.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI42.Text = Nothing
        Me.txtFI42.Top = 2.488222!
        Me.txtFI42.Width = 0.472441!
        '
        'TextBox147
        '
        Me.TextBox147.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox147.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox147.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox147.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox147.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox147.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox147.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox147.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox147.Height = 0.1496063!
        Me.TextBox147.Left = 0!
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Style = "text-align: center; white-space: nowrap; "
        Me.TextBox147.Text = "φ"
        Me.TextBox147.Top = 2.488222!
        Me.TextBox147.Width = 0.472441!
        '
        'txtTNo22
        '
        Me.txtTNo22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Height = 0.1574803!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo22.Text = Nothing
        Me.txtTNo22.Top = 1.414797!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Height = 0.1574803!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo23.Text = Nothing
        Me.txtTNo23.Top = 1.414797!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Height = 0.1574803!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo24.Text = Nothing
        Me.txtTNo24.Top = 1.414797!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Height = 0.1574803!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo25.Text = Nothing
        Me.txtTNo25.Top = 1.414797!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Height = 0.1574803!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo26.Text = Nothing
        Me.txtTNo26.Top = 1.414797!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Height = 0.1574803!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo27.Text = Nothing
        Me.txtTNo27.Top = 1.414797!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Height = 0.1574803!
        Me.txtTNo28.Left = 3.541667!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo28.Text = Nothing
        Me.txtTNo28.Top = 1.414797!
        Me.txtTNo28.Width = 0.472441!
        '
        'txtTNo29
        '
        Me.txtTNo29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Height = 0.1574803!
        Me.txtTNo29.Left = 4.03125!
        Me.txtTNo29.Name = "txtTNo29"
        Me.txtTNo29.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo29.Text = Nothing
        Me.txtTNo29.Top = 1.414797!
        Me.txtTNo29.Width = 0.472441!
        '
        'txtTNo30
        '
        Me.txtTNo30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Height = 0.1574803!
        Me.txtTNo30.Left = 4.520833!
        Me.txtTNo30.Name = "txtTNo30"
        Me.txtTNo30.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo30.Text = Nothing
        Me.txtTNo30.Top = 1.414797!
        Me.txtTNo30.Width = 0.472441!
        '
        'txtTNo31
        '
        Me.txtTNo31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Height = 0.1574803!
        Me.txtTNo31.Left = 5.010417!
        Me.txtTNo31.Name = "txtTNo31"
        Me.txtTNo31.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo31.Text = Nothing
        Me.txtTNo31.Top = 1.414797!
        Me.txtTNo31.Width = 0.472441!
        '
        'txtTNo32
        '
        Me.txtTNo32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Height = 0.1574803!
        Me.txtTNo32.Left = 5.5!
        Me.txtTNo32.Name = "txtTNo32"
        Me.txtTNo32.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo32.Text = Nothing
        Me.txtTNo32.Top = 1.414797!
        Me.txtTNo32.Width = 0.472441!
        '
        'txtTNo33
        '
        Me.txtTNo33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Height = 0.1574803!
        Me.txtTNo33.Left = 5.989583!
        Me.txtTNo33.Name = "txtTNo33"
        Me.txtTNo33.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo33.Text = Nothing
        Me.txtTNo33.Top = 1.414797!
        Me.txtTNo33.Width = 0.472441!
        '
        'txtTNo34
        '
        Me.txtTNo34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Height = 0.1574803!
        Me.txtTNo34.Left = 6.479167!
        Me.txtTNo34.Name = "txtTNo34"
        Me.txtTNo34.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo34.Text = Nothing
        Me.txtTNo34.Top = 1.414797!
        Me.txtTNo34.Width = 0.472441!
        '
        'txtTNo35
        '
        Me.txtTNo35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Height = 0.1574803!
        Me.txtTNo35.Left = 6.96875!
        Me.txtTNo35.Name = "txtTNo35"
        Me.txtTNo35.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo35.Text = Nothing
        Me.txtTNo35.Top = 1.414797!
        Me.txtTNo35.Width = 0.472441!
        '
        'txtTNo36
        '
        Me.txtTNo36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Height = 0.1574803!
        Me.txtTNo36.Left = 7.458333!
        Me.txtTNo36.Name = "txtTNo36"
        Me.txtTNo36.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo36.Text = Nothing
        Me.txtTNo36.Top = 1.414797!
        Me.txtTNo36.Width = 0.472441!
        '
        'txtTNo37
        '
        Me.txtTNo37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Height = 0.1574803!
        Me.txtTNo37.Left = 7.947917!
        Me.txtTNo37.Name = "txtTNo37"
        Me.txtTNo37.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo37.Text = Nothing
        Me.txtTNo37.Top = 1.414797!
        Me.txtTNo37.Width = 0.472441!
        '
        'txtTNo38
        '
        Me.txtTNo38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Height = 0.1574803!
        Me.txtTNo38.Left = 8.4375!
        Me.txtTNo38.Name = "txtTNo38"
        Me.txtTNo38.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo38.Text = Nothing
        Me.txtTNo38.Top = 1.414797!
        Me.txtTNo38.Width = 0.472441!
        '
        'txtTNo39
        '
        Me.txtTNo39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Height = 0.1574803!
        Me.txtTNo39.Left = 8.927083!
        Me.txtTNo39.Name = "txtTNo39"
        Me.txtTNo39.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo39.Text = Nothing
        Me.txtTNo39.Top = 1.414797!
        Me.txtTNo39.Width = 0.472441!
        '
        'Line12
        '
        Me.Line12.Border.BottomColor = System.Drawing.Color.Black
        Me.Line12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.LeftColor = System.Drawing.Color.Black
        Me.Line12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.RightColor = System.Drawing.Color.Black
        Me.Line12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.TopColor = System.Drawing.Color.Black
        Me.Line12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Height = 0!
        Me.Line12.Left = 0!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 1.591667!
        Me.Line12.Width = 10.90158!
        Me.Line12.X1 = 0!
        Me.Line12.X2 = 10.90158!
        Me.Line12.Y1 = 1.591667!
        Me.Line12.Y2 = 1.591667!
        '
        'TextBox166
        '
        Me.TextBox166.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox166.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox166.Border.LeftColor = System.Drawing.Color.Black
    End Sub

End Class
