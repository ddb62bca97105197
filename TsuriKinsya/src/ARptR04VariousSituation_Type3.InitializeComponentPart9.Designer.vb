Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'txtV23
        '
        Me.txtV23.Border.TopColor = System.Drawing.Color.Black
        Me.txtV23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Height = 0.1496063!
        Me.txtV23.Left = 1.09375!
        Me.txtV23.Name = "txtV23"
        Me.txtV23.Style = "text-align: center; white-space: nowrap; "
        Me.txtV23.Text = Nothing
        Me.txtV23.Top = 2.046949!
        Me.txtV23.Width = 0.472441!
        '
        'txtV24
        '
        Me.txtV24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.RightColor = System.Drawing.Color.Black
        Me.txtV24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.TopColor = System.Drawing.Color.Black
        Me.txtV24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Height = 0.1496063!
        Me.txtV24.Left = 1.583333!
        Me.txtV24.Name = "txtV24"
        Me.txtV24.Style = "text-align: center; white-space: nowrap; "
        Me.txtV24.Text = Nothing
        Me.txtV24.Top = 2.046949!
        Me.txtV24.Width = 0.472441!
        '
        'txtV25
        '
        Me.txtV25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.RightColor = System.Drawing.Color.Black
        Me.txtV25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.TopColor = System.Drawing.Color.Black
        Me.txtV25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Height = 0.1496063!
        Me.txtV25.Left = 2.072917!
        Me.txtV25.Name = "txtV25"
        Me.txtV25.Style = "text-align: center; white-space: nowrap; "
        Me.txtV25.Text = Nothing
        Me.txtV25.Top = 2.046949!
        Me.txtV25.Width = 0.472441!
        '
        'txtV26
        '
        Me.txtV26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.RightColor = System.Drawing.Color.Black
        Me.txtV26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.TopColor = System.Drawing.Color.Black
        Me.txtV26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Height = 0.1496063!
        Me.txtV26.Left = 2.5625!
        Me.txtV26.Name = "txtV26"
        Me.txtV26.Style = "text-align: center; white-space: nowrap; "
        Me.txtV26.Text = Nothing
        Me.txtV26.Top = 2.046949!
        Me.txtV26.Width = 0.472441!
        '
        'txtV27
        '
        Me.txtV27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.RightColor = System.Drawing.Color.Black
        Me.txtV27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.TopColor = System.Drawing.Color.Black
        Me.txtV27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Height = 0.1496063!
        Me.txtV27.Left = 3.052083!
        Me.txtV27.Name = "txtV27"
        Me.txtV27.Style = "text-align: center; white-space: nowrap; "
        Me.txtV27.Text = Nothing
        Me.txtV27.Top = 2.046949!
        Me.txtV27.Width = 0.472441!
        '
        'txtV28
        '
        Me.txtV28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.RightColor = System.Drawing.Color.Black
        Me.txtV28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.TopColor = System.Drawing.Color.Black
        Me.txtV28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Height = 0.1496063!
        Me.txtV28.Left = 3.541667!
        Me.txtV28.Name = "txtV28"
        Me.txtV28.Style = "text-align: center; white-space: nowrap; "
        Me.txtV28.Text = Nothing
        Me.txtV28.Top = 2.046949!
        Me.txtV28.Width = 0.472441!
        '
        'txtV29
        '
        Me.txtV29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.RightColor = System.Drawing.Color.Black
        Me.txtV29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.TopColor = System.Drawing.Color.Black
        Me.txtV29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Height = 0.1496063!
        Me.txtV29.Left = 4.03125!
        Me.txtV29.Name = "txtV29"
        Me.txtV29.Style = "text-align: center; white-space: nowrap; "
        Me.txtV29.Text = Nothing
        Me.txtV29.Top = 2.046949!
        Me.txtV29.Width = 0.472441!
        '
        'txtV30
        '
        Me.txtV30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.RightColor = System.Drawing.Color.Black
        Me.txtV30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.TopColor = System.Drawing.Color.Black
        Me.txtV30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Height = 0.1496063!
        Me.txtV30.Left = 4.520833!
        Me.txtV30.Name = "txtV30"
        Me.txtV30.Style = "text-align: center; white-space: nowrap; "
        Me.txtV30.Text = Nothing
        Me.txtV30.Top = 2.046949!
        Me.txtV30.Width = 0.472441!
        '
        'txtV31
        '
        Me.txtV31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.RightColor = System.Drawing.Color.Black
        Me.txtV31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.TopColor = System.Drawing.Color.Black
        Me.txtV31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Height = 0.1496063!
        Me.txtV31.Left = 5.010417!
        Me.txtV31.Name = "txtV31"
        Me.txtV31.Style = "text-align: center; white-space: nowrap; "
        Me.txtV31.Text = Nothing
        Me.txtV31.Top = 2.046949!
        Me.txtV31.Width = 0.472441!
        '
        'txtV32
        '
        Me.txtV32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.RightColor = System.Drawing.Color.Black
        Me.txtV32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.TopColor = System.Drawing.Color.Black
        Me.txtV32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Height = 0.1496063!
        Me.txtV32.Left = 5.5!
        Me.txtV32.Name = "txtV32"
        Me.txtV32.Style = "text-align: center; white-space: nowrap; "
        Me.txtV32.Text = Nothing
        Me.txtV32.Top = 2.046949!
        Me.txtV32.Width = 0.472441!
        '
        'txtV33
        '
        Me.txtV33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.RightColor = System.Drawing.Color.Black
        Me.txtV33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.TopColor = System.Drawing.Color.Black
        Me.txtV33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Height = 0.1496063!
        Me.txtV33.Left = 5.989583!
        Me.txtV33.Name = "txtV33"
        Me.txtV33.Style = "text-align: center; white-space: nowrap; "
        Me.txtV33.Text = Nothing
        Me.txtV33.Top = 2.046949!
        Me.txtV33.Width = 0.472441!
        '
        'txtV34
        '
        Me.txtV34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.RightColor = System.Drawing.Color.Black
        Me.txtV34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.TopColor = System.Drawing.Color.Black
        Me.txtV34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Height = 0.1496063!
        Me.txtV34.Left = 6.479167!
        Me.txtV34.Name = "txtV34"
        Me.txtV34.Style = "text-align: center; white-space: nowrap; "
        Me.txtV34.Text = Nothing
        Me.txtV34.Top = 2.046949!
        Me.txtV34.Width = 0.472441!
        '
        'txtV35
        '
        Me.txtV35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.RightColor = System.Drawing.Color.Black
        Me.txtV35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.TopColor = System.Drawing.Color.Black
        Me.txtV35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Height = 0.1496063!
        Me.txtV35.Left = 6.96875!
        Me.txtV35.Name = "txtV35"
        Me.txtV35.Style = "text-align: center; white-space: nowrap; "
        Me.txtV35.Text = Nothing
        Me.txtV35.Top = 2.046949!
        Me.txtV35.Width = 0.472441!
        '
        'txtV36
        '
        Me.txtV36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.RightColor = System.Drawing.Color.Black
        Me.txtV36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.TopColor = System.Drawing.Color.Black
        Me.txtV36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Height = 0.1496063!
        Me.txtV36.Left = 7.458334!
        Me.txtV36.Name = "txtV36"
        Me.txtV36.Style = "text-align: center; white-space: nowrap; "
        Me.txtV36.Text = Nothing
        Me.txtV36.Top = 2.046949!
        Me.txtV36.Width = 0.472441!
        '
        'txtV37
        '
        Me.txtV37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.RightColor = System.Drawing.Color.Black
        Me.txtV37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.TopColor = System.Drawing.Color.Black
        Me.txtV37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Height = 0.1496063!
        Me.txtV37.Left = 7.947917!
        Me.txtV37.Name = "txtV37"
        Me.txtV37.Style = "text-align: center; white-space: nowrap; "
        Me.txtV37.Text = Nothing
        Me.txtV37.Top = 2.046949!
        Me.txtV37.Width = 0.472441!
        '
        'txtV38
        '
        Me.txtV38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.RightColor = System.Drawing.Color.Black
        Me.txtV38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.TopColor = System.Drawing.Color.Black
        Me.txtV38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Height = 0.1496063!
        Me.txtV38.Left = 8.4375!
        Me.txtV38.Name = "txtV38"
        Me.txtV38.Style = "text-align: center; white-space: nowrap; "
        Me.txtV38.Text = Nothing
        Me.txtV38.Top = 2.046949!
        Me.txtV38.Width = 0.472441!
        '
        'txtV39
        '
        Me.txtV39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.RightColor = System.Drawing.Color.Black
        Me.txtV39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.TopColor = System.Drawing.Color.Black
        Me.txtV39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Height = 0.1496063!
        Me.txtV39.Left = 8.927083!
        Me.txtV39.Name = "txtV39"
        Me.txtV39.Style = "text-align: center; white-space: nowrap; "
        Me.txtV39.Text = Nothing
        Me.txtV39.Top = 2.046949!
        Me.txtV39.Width = 0.472441!
        '
        'txtV40
        '
        Me.txtV40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.RightColor = System.Drawing.Color.Black
        Me.txtV40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.TopColor = System.Drawing.Color.Black
        Me.txtV40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Height = 0.1496063!
        Me.txtV40.Left = 9.416667!
        Me.txtV40.Name = "txtV40"
        Me.txtV40.Style = "text-align: center; white-space: nowrap; "
        Me.txtV40.Text = Nothing
        Me.txtV40.Top = 2.046949!
        Me.txtV40.Width = 0.472441!
        '
        'txtV41
        '
        Me.txtV41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.RightColor = System.Drawing.Color.Black
        Me.txtV41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.TopColor = System.Drawing.Color.Black
        Me.txtV41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Height = 0.1496063!
        Me.txtV41.Left = 9.90625!
        Me.txtV41.Name = "txtV41"
        Me.txtV41.Style = "text-align: center; white-space: nowrap; "
        Me.txtV41.Text = Nothing
        Me.txtV41.Top = 2.046949!
        Me.txtV41.Width = 0.472441!
        '
        'txtV42
        '
        Me.txtV42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.RightColor = System.Drawing.Color.Black
        Me.txtV42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.TopColor = System.Drawing.Color.Black
        Me.txtV42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Height = 0.1496063!
        Me.txtV42.Left = 10.39583!
        Me.txtV42.Name = "txtV42"
        Me.txtV42.Style = "text-align: center; white-space: nowrap; "
        Me.txtV42.Text = Nothing
        Me.txtV42.Top = 2.046949!
        Me.txtV42.Width = 0.472441!
        '
        'txtH22
        '
        Me.txtH22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.RightColor = System.Drawing.Color.Black
        Me.txtH22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Border.TopColor = System.Drawing.Color.Black
        Me.txtH22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH22.Height = 0.1496063!
        Me.txtH22.Left = 0.6041667!
        Me.txtH22.Name = "txtH22"
        Me.txtH22.Style = "text-align: center; white-space: nowrap; "
        Me.txtH22.Text = Nothing
        Me.txtH22.Top = 2.198639!
        Me.txtH22.Width = 0.472441!
        '
        'txtH23
        '
        Me.txtH23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH23.Border.RightColor = System.Drawing.Color.Black
        Me.txtH23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH23.Border.TopColor = System.Drawing.Color.Black
        Me.txtH23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH23.Height = 0.1496063!
        Me.txtH23.Left = 1.09375!
        Me.txtH23.Name = "txtH23"
        Me.txtH23.Style = "text-align: center; white-space: nowrap; "
        Me.txtH23.Text = Nothing
        Me.txtH23.Top = 2.198639!
        Me.txtH23.Width = 0.472441!
        '
        'txtH24
        '
        Me.txtH24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH24.Border.RightColor = System.Drawing.Color.Black
        Me.txtH24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH24.Border.TopColor = System.Drawing.Color.Black
        Me.txtH24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH24.Height = 0.1496063!
        Me.txtH24.Left = 1.583333!
        Me.txtH24.Name = "txtH24"
        Me.txtH24.Style = "text-align: center; white-space: nowrap; "
        Me.txtH24.Text = Nothing
        Me.txtH24.Top = 2.198639!
        Me.txtH24.Width = 0.472441!
        '
        'txtH25
        '
        Me.txtH25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH25.Border.RightColor = System.Drawing.Color.Black
        Me.txtH25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH25.Border.TopColor = System.Drawing.Color.Black
        Me.txtH25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH25.Height = 0.1496063!
        Me.txtH25.Left = 2.072917!
        Me.txtH25.Name = "txtH25"
        Me.txtH25.Style = "text-align: center; white-space: nowrap; "
        Me.txtH25.Text = Nothing
        Me.txtH25.Top = 2.198639!
        Me.txtH25.Width = 0.472441!
        '
        'txtH26
        '
        Me.txtH26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH26.Border.RightColor = System.Drawing.Color.Black
        Me.txtH26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH26.Border.TopColor = System.Drawing.Color.Black
        Me.txtH26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH26.Height = 0.1496063!
        Me.txtH26.Left = 2.5625!
        Me.txtH26.Name = "txtH26"
        Me.txtH26.Style = "text-align: center; white-space: nowrap; "
        Me.txtH26.Text = Nothing
        Me.txtH26.Top = 2.198639!
        Me.txtH26.Width = 0.472441!
        '
        'txtH27
        '
        Me.txtH27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH27.Border.RightColor = System.Drawing.Color.Black
        Me.txtH27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH27.Border.TopColor = System.Drawing.Color.Black
        Me.txtH27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH27.Height = 0.1496063!
        Me.txtH27.Left = 3.052083!
        Me.txtH27.Name = "txtH27"
        Me.txtH27.Style = "text-align: center; white-space: nowrap; "
        Me.txtH27.Text = Nothing
        Me.txtH27.Top = 2.198639!
        Me.txtH27.Width = 0.472441!
        '
        'txtH28
        '
        Me.txtH28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH28.Border.RightColor = System.Drawing.Color.Black
        Me.txtH28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH28.Border.TopColor = System.Drawing.Color.Black
        Me.txtH28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH28.Height = 0.1496063!
        Me.txtH28.Left = 3.541667!
        Me.txtH28.Name = "txtH28"
        Me.txtH28.Style = "text-align: center; white-space: nowrap; "
        Me.txtH28.Text = Nothing
        Me.txtH28.Top = 2.198639!
        Me.txtH28.Width = 0.472441!
        '
        'txtH29
        '
        Me.txtH29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH29.Border.RightColor = System.Drawing.Color.Black
        Me.txtH29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH29.Border.TopColor = System.Drawing.Color.Black
        Me.txtH29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH29.Height = 0.1496063!
        Me.txtH29.Left = 4.03125!
        Me.txtH29.Name = "txtH29"
        Me.txtH29.Style = "text-align: center; white-space: nowrap; "
        Me.txtH29.Text = Nothing
        Me.txtH29.Top = 2.198639!
        Me.txtH29.Width = 0.472441!
        '
        'txtH30
        '
        Me.txtH30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH30.Border.RightColor = System.Drawing.Color.Black
        Me.txtH30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH30.Border.TopColor = System.Drawing.Color.Black
        Me.txtH30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH30.Height = 0.1496063!
        Me.txtH30.Left = 4.520833!
        Me.txtH30.Name = "txtH30"
        Me.txtH30.Style = "text-align: center; white-space: nowrap; "
        Me.txtH30.Text = Nothing
        Me.txtH30.Top = 2.198639!
        Me.txtH30.Width = 0.472441!
        '
        'txtH31
        '
        Me.txtH31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH31.Border.RightColor = System.Drawing.Color.Black
        Me.txtH31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH31.Border.TopColor = System.Drawing.Color.Black
        Me.txtH31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH31.Height = 0.1496063!
        Me.txtH31.Left = 5.010417!
        Me.txtH31.Name = "txtH31"
        Me.txtH31.Style = "text-align: center; white-space: nowrap; "
        Me.txtH31.Text = Nothing
        Me.txtH31.Top = 2.198639!
        Me.txtH31.Width = 0.472441!
        '
        'txtH32
        '
        Me.txtH32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH32.Border.RightColor = System.Drawing.Color.Black
        Me.txtH32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH32.Border.TopColor = System.Drawing.Color.Black
        Me.txtH32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH32.Height = 0.1496063!
        Me.txtH32.Left = 5.5!
        Me.txtH32.Name = "txtH32"
        Me.txtH32.Style = "text-align: center; white-space: nowrap; "
        Me.txtH32.Text = Nothing
        Me.txtH32.Top = 2.198639!
        Me.txtH32.Width = 0.472441!
        '
        'txtH33
        '
        Me.txtH33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH33.Border.RightColor = System.Drawing.Color.Black
        Me.txtH33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH33.Border.TopColor = System.Drawing.Color.Black
        Me.txtH33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH33.Height = 0.1496063!
        Me.txtH33.Left = 5.989583!
        Me.txtH33.Name = "txtH33"
        Me.txtH33.Style = "text-align: center; white-space: nowrap; "
        Me.txtH33.Text = Nothing
        Me.txtH33.Top = 2.198639!
        Me.txtH33.Width = 0.472441!
        '
        'txtH34
        '
        Me.txtH34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH34.Border.RightColor = System.Drawing.Color.Black
        Me.txtH34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH34.Border.TopColor = System.Drawing.Color.Black
        Me.txtH34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH34.Height = 0.1496063!
        Me.txtH34.Left = 6.479167!
        Me.txtH34.Name = "txtH34"
        Me.txtH34.Style = "text-align: center; white-space: nowrap; "
        Me.txtH34.Text = Nothing
        Me.txtH34.Top = 2.198639!
        Me.txtH34.Width = 0.472441!
        '
        'txtH35
        '
        Me.txtH35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH35.Border.RightColor = System.Drawing.Color.Black
        Me.txtH35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH35.Border.TopColor = System.Drawing.Color.Black
        Me.txtH35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH35.Height = 0.1496063!
        Me.txtH35.Left = 6.96875!
        Me.txtH35.Name = "txtH35"
        Me.txtH35.Style = "text-align: center; white-space: nowrap; "
        Me.txtH35.Text = Nothing
        Me.txtH35.Top = 2.198639!
        Me.txtH35.Width = 0.472441!
        '
        'txtH36
        '
        Me.txtH36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH36.Border.RightColor = System.Drawing.Color.Black
        Me.txtH36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH36.Border.TopColor = System.Drawing.Color.Black
        Me.txtH36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH36.Height = 0.1496063!
        Me.txtH36.Left = 7.458334!
        Me.txtH36.Name = "txtH36"
        Me.txtH36.Style = "text-align: center; white-space: nowrap; "
        Me.txtH36.Text = Nothing
        Me.txtH36.Top = 2.198639!
        Me.txtH36.Width = 0.472441!
        '
        'txtH37
        '
        Me.txtH37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH37.Border.RightColor = System.Drawing.Color.Black
        Me.txtH37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH37.Border.TopColor = System.Drawing.Color.Black
        Me.txtH37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH37.Height = 0.1496063!
        Me.txtH37.Left = 7.947917!
        Me.txtH37.Name = "txtH37"
        Me.txtH37.Style = "text-align: center; white-space: nowrap; "
        Me.txtH37.Text = Nothing
        Me.txtH37.Top = 2.198639!
        Me.txtH37.Width = 0.472441!
        '
        'txtH38
        '
        Me.txtH38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH38.Border.RightColor = System.Drawing.Color.Black
        Me.txtH38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH38.Border.TopColor = System.Drawing.Color.Black
        Me.txtH38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH38.Height = 0.1496063!
        Me.txtH38.Left = 8.4375!
        Me.txtH38.Name = "txtH38"
        Me.txtH38.Style = "text-align: center; white-space: nowrap; "
        Me.txtH38.Text = Nothing
        Me.txtH38.Top = 2.198639!
        Me.txtH38.Width = 0.472441!
        '
        'txtH39
        '
        Me.txtH39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH39.Border.RightColor = System.Drawing.Color.Black
        Me.txtH39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH39.Border.TopColor = System.Drawing.Color.Black
        Me.txtH39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH39.Height = 0.1496063!
        Me.txtH39.Left = 8.927083!
        Me.txtH39.Name = "txtH39"
        Me.txtH39.Style = "text-align: center; white-space: nowrap; "
        Me.txtH39.Text = Nothing
        Me.txtH39.Top = 2.198639!
        Me.txtH39.Width = 0.472441!
        '
        'txtH40
        '
        Me.txtH40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH40.Border.RightColor = System.Drawing.Color.Black
        Me.txtH40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH40.Border.TopColor = System.Drawing.Color.Black
        Me.txtH40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH40.Height = 0.1496063!
        Me.txtH40.Left = 9.416667!
        Me.txtH40.Name = "txtH40"
        Me.txtH40.Style = "text-align: center; white-space: nowrap; "
        Me.txtH40.Text = Nothing
        Me.txtH40.Top = 2.198639!
        Me.txtH40.Width = 0.472441!
        '
        'txtH41
        '
        Me.txtH41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH41.Border.RightColor = System.Drawing.Color.Black
        Me.txtH41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH41.Border.TopColor = System.Drawing.Color.Black
        Me.txtH41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH41.Height = 0.1496063!
        Me.txtH41.Left = 9.90625!
        Me.txtH41.Name = "txtH41"
        Me.txtH41.Style = "text-align: center; white-space: nowrap; "
        Me.txtH41.Text = Nothing
        Me.txtH41.Top = 2.198639!
        Me.txtH41.Width = 0.472441!
        '
        'txtH42
        '
        Me.txtH42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH42.Border.RightColor = System.Drawing.Color.Black
        Me.txtH42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH42.Border.TopColor = System.Drawing.Color.Black
        Me.txtH42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH42.Height = 0.1496063!
        Me.txtH42.Left = 10.39583!
        Me.txtH42.Name = "txtH42"
        Me.txtH42.Style = "text-align: center; white-space: nowrap; "
        Me.txtH42.Text = Nothing
        Me.txtH42.Top = 2.198639!
        Me.txtH42.Width = 0.472441!
        '
        'txtFI22
        '
        Me.txtFI22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFI22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFI22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFI22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
