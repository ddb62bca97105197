Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Left = 1.583333!
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Name = "txtV24"
        Me.txtV24.Style = "text-align: center; white-space: nowrap; "
        Me.txtV24.Text = Nothing
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV24, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV25
        '
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Left = 2.072917!
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Name = "txtV25"
        Me.txtV25.Style = "text-align: center; white-space: nowrap; "
        Me.txtV25.Text = Nothing
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV25, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV26
        '
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Left = 2.5625!
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Name = "txtV26"
        Me.txtV26.Style = "text-align: center; white-space: nowrap; "
        Me.txtV26.Text = Nothing
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV26, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV27
        '
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Left = 3.052083!
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Name = "txtV27"
        Me.txtV27.Style = "text-align: center; white-space: nowrap; "
        Me.txtV27.Text = Nothing
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV27, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV28
        '
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Left = 3.541667!
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Name = "txtV28"
        Me.txtV28.Style = "text-align: center; white-space: nowrap; "
        Me.txtV28.Text = Nothing
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV28, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV29
        '
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Left = 4.03125!
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Name = "txtV29"
        Me.txtV29.Style = "text-align: center; white-space: nowrap; "
        Me.txtV29.Text = Nothing
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV29, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV30
        '
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Left = 4.520833!
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Name = "txtV30"
        Me.txtV30.Style = "text-align: center; white-space: nowrap; "
        Me.txtV30.Text = Nothing
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV30, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV31
        '
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Left = 5.010417!
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Name = "txtV31"
        Me.txtV31.Style = "text-align: center; white-space: nowrap; "
        Me.txtV31.Text = Nothing
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV31, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV32
        '
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Left = 5.5!
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Name = "txtV32"
        Me.txtV32.Style = "text-align: center; white-space: nowrap; "
        Me.txtV32.Text = Nothing
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV32, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV33
        '
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Left = 5.989583!
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Name = "txtV33"
        Me.txtV33.Style = "text-align: center; white-space: nowrap; "
        Me.txtV33.Text = Nothing
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV33, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV34
        '
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Left = 6.479167!
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Name = "txtV34"
        Me.txtV34.Style = "text-align: center; white-space: nowrap; "
        Me.txtV34.Text = Nothing
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV34, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV35
        '
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Left = 6.96875!
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Name = "txtV35"
        Me.txtV35.Style = "text-align: center; white-space: nowrap; "
        Me.txtV35.Text = Nothing
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV35, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV36
        '
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Left = 7.458334!
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Name = "txtV36"
        Me.txtV36.Style = "text-align: center; white-space: nowrap; "
        Me.txtV36.Text = Nothing
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV36, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV37
        '
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Left = 7.947917!
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Name = "txtV37"
        Me.txtV37.Style = "text-align: center; white-space: nowrap; "
        Me.txtV37.Text = Nothing
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV37, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV38
        '
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Left = 8.4375!
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Name = "txtV38"
        Me.txtV38.Style = "text-align: center; white-space: nowrap; "
        Me.txtV38.Text = Nothing
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV38, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV39
        '
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Left = 8.927083!
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Name = "txtV39"
        Me.txtV39.Style = "text-align: center; white-space: nowrap; "
        Me.txtV39.Text = Nothing
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV39, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV40
        '
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Left = 9.416667!
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Name = "txtV40"
        Me.txtV40.Style = "text-align: center; white-space: nowrap; "
        Me.txtV40.Text = Nothing
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV40, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV41
        '
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Left = 9.90625!
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Name = "txtV41"
        Me.txtV41.Style = "text-align: center; white-space: nowrap; "
        Me.txtV41.Text = Nothing
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV41, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtV42
        '
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Left = 10.39583!
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Name = "txtV42"
        Me.txtV42.Style = "text-align: center; white-space: nowrap; "
        Me.txtV42.Text = Nothing
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Top = 2.046949!
        CType(Me.txtV42, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH22
        '
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Left = 0.6041667!
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Name = "txtH22"
        Me.txtH22.Style = "text-align: center; white-space: nowrap; "
        Me.txtH22.Text = Nothing
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH22, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH23
        '
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Left = 1.09375!
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Name = "txtH23"
        Me.txtH23.Style = "text-align: center; white-space: nowrap; "
        Me.txtH23.Text = Nothing
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH23, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH24
        '
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Left = 1.583333!
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Name = "txtH24"
        Me.txtH24.Style = "text-align: center; white-space: nowrap; "
        Me.txtH24.Text = Nothing
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH24, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH25
        '
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Left = 2.072917!
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Name = "txtH25"
        Me.txtH25.Style = "text-align: center; white-space: nowrap; "
        Me.txtH25.Text = Nothing
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH25, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH26
        '
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Left = 2.5625!
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Name = "txtH26"
        Me.txtH26.Style = "text-align: center; white-space: nowrap; "
        Me.txtH26.Text = Nothing
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH26, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH27
        '
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Left = 3.052083!
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Name = "txtH27"
        Me.txtH27.Style = "text-align: center; white-space: nowrap; "
        Me.txtH27.Text = Nothing
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH27, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH28
        '
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Left = 3.541667!
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Name = "txtH28"
        Me.txtH28.Style = "text-align: center; white-space: nowrap; "
        Me.txtH28.Text = Nothing
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH28, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH29
        '
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Left = 4.03125!
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Name = "txtH29"
        Me.txtH29.Style = "text-align: center; white-space: nowrap; "
        Me.txtH29.Text = Nothing
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH29, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH30
        '
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Left = 4.520833!
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Name = "txtH30"
        Me.txtH30.Style = "text-align: center; white-space: nowrap; "
        Me.txtH30.Text = Nothing
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH30, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH31
        '
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Left = 5.010417!
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Name = "txtH31"
        Me.txtH31.Style = "text-align: center; white-space: nowrap; "
        Me.txtH31.Text = Nothing
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH31, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH32
        '
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Left = 5.5!
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Name = "txtH32"
        Me.txtH32.Style = "text-align: center; white-space: nowrap; "
        Me.txtH32.Text = Nothing
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH32, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH33
        '
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Left = 5.989583!
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Name = "txtH33"
        Me.txtH33.Style = "text-align: center; white-space: nowrap; "
        Me.txtH33.Text = Nothing
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH33, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH34
        '
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Left = 6.479167!
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Name = "txtH34"
        Me.txtH34.Style = "text-align: center; white-space: nowrap; "
        Me.txtH34.Text = Nothing
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH34, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH35
        '
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Left = 6.96875!
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Name = "txtH35"
        Me.txtH35.Style = "text-align: center; white-space: nowrap; "
        Me.txtH35.Text = Nothing
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH35, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH36
        '
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Left = 7.458334!
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Name = "txtH36"
        Me.txtH36.Style = "text-align: center; white-space: nowrap; "
        Me.txtH36.Text = Nothing
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH36, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH37
        '
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Left = 7.947917!
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Name = "txtH37"
        Me.txtH37.Style = "text-align: center; white-space: nowrap; "
        Me.txtH37.Text = Nothing
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH37, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH38
        '
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Left = 8.4375!
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Name = "txtH38"
        Me.txtH38.Style = "text-align: center; white-space: nowrap; "
        Me.txtH38.Text = Nothing
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH38, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH39
        '
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Left = 8.927083!
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Name = "txtH39"
        Me.txtH39.Style = "text-align: center; white-space: nowrap; "
        Me.txtH39.Text = Nothing
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH39, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH40
        '
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Left = 9.416667!
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Name = "txtH40"
        Me.txtH40.Style = "text-align: center; white-space: nowrap; "
        Me.txtH40.Text = Nothing
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH40, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH41
        '
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Left = 9.90625!
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Name = "txtH41"
        Me.txtH41.Style = "text-align: center; white-space: nowrap; "
        Me.txtH41.Text = Nothing
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH41, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtH42
        '
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Left = 10.39583!
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Name = "txtH42"
        Me.txtH42.Style = "text-align: center; white-space: nowrap; "
        Me.txtH42.Text = Nothing
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Top = 2.198639!
        CType(Me.txtH42, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtFI22
        '
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Border.RightStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Border.TopStyle = CType(DataDynamics.ActiveReports.BorderLineStyle.None, DataDynamics.ActiveReports.BorderLineStyle)
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Height = 0.1496063!
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Left = 0.6041667!
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Name = "txtFI22"
        Me.txtFI22.Style = "text-align: center; white-space: nowrap; "
        Me.txtFI22.Text = Nothing
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Top = 2.488222!
        CType(Me.txtFI22, DataDynamics.ActiveReports.ARControl).Width = 0.472441!
        '
        'txtFI23
        '
        CType(Me.txtFI23, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
