Partial Public Class ARptR03ChidoTension_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Me.Line2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.LeftColor = System.Drawing.Color.Black
        Me.Line2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.RightColor = System.Drawing.Color.Black
        Me.Line2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.TopColor = System.Drawing.Color.Black
        Me.Line2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo01.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo01.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo02.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo02.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo03.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo03.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo04.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo04.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo05.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo05.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo06.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo06.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo07.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo07.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo08.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo08.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo09.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo09.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo10.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo10.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo11.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo11.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo12.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo12.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo13.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo14.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo15.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo16.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo17.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo18.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.Line3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black
        Me.Line3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.RightColor = System.Drawing.Color.Black
        Me.Line3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.TopColor = System.Drawing.Color.Black
        Me.Line3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.TextBox5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox5.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo19.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.90625!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo20.Text = Nothing
        Me.txtTNo20.Top = 0.02312992!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo21.Text = Nothing
        Me.txtTNo21.Top = 0.02312992!
        Me.txtTNo21.Width = 0.472441!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.CanShrink = True
        Me.GroupFooter2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line4, Me.Line5, Me.txtDipMax01, Me.txtDipMax02, Me.txtDipMax03, Me.txtDipMax04, Me.txtDipMax05, Me.txtDipMax06, Me.txtDipMax07, Me.txtDipMax08, Me.txtDipMax09, Me.txtDipMax10, Me.txtDipMax11, Me.txtDipMax12, Me.txtDipMax13, Me.txtDipMax14, Me.txtDipMax15, Me.txtDipMax16, Me.txtDipMax17, Me.txtDipMax18, Me.txtDipMax19, Me.txtDipMax20, Me.TextBox25, Me.Line6, Me.txtLmax01, Me.txtLmax02, Me.txtLmax03, Me.txtLmax04, Me.txtLmax05, Me.txtLmax06, Me.txtLmax07, Me.txtLmax08, Me.txtLmax09, Me.txtLmax10, Me.txtLmax11, Me.txtLmax12, Me.txtLmax13, Me.txtLmax14, Me.txtLmax15, Me.txtLmax16, Me.txtLmax17, Me.txtLmax18, Me.txtLmax19, Me.txtLmax20, Me.TextBox47, Me.Line7, Me.txtTNoGF01, Me.txtTNoGF02, Me.txtTNoGF03, Me.txtTNoGF04, Me.txtTNoGF05, Me.txtTNoGF06, Me.txtTNoGF07, Me.txtTNoGF08, Me.txtTNoGF09, Me.txtTNoGF10, Me.txtTNoGF11, Me.txtTNoGF12, Me.txtTNoGF13, Me.txtTNoGF14, Me.txtTNoGF15, Me.txtTNoGF16, Me.txtTNoGF17, Me.TextBox20, Me.txtTNoGF18, Me.txtTNoGF19, Me.txtTNoGF20, Me.txtTNoGF21})
        Me.GroupFooter2.Height = 0.84375!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Line4
        '
        Me.Line4.Border.BottomColor = System.Drawing.Color.Black
        Me.Line4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.LeftColor = System.Drawing.Color.Black
        Me.Line4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.RightColor = System.Drawing.Color.Black
        Me.Line4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.TopColor = System.Drawing.Color.Black
        Me.Line4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.4166667!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 0.4166667!
        Me.Line4.Y2 = 0.4166667!
        '
        'Line5
        '
        Me.Line5.Border.BottomColor = System.Drawing.Color.Black
        Me.Line5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.LeftColor = System.Drawing.Color.Black
        Me.Line5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.RightColor = System.Drawing.Color.Black
        Me.Line5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.TopColor = System.Drawing.Color.Black
        Me.Line5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.6067258!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 0.6067258!
        Me.Line5.Y2 = 0.6067258!
        '
        'txtDipMax01
        '
        Me.txtDipMax01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax01.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax01.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax01.Height = 0.1496063!
        Me.txtDipMax01.Left = 0.8437502!
        Me.txtDipMax01.Name = "txtDipMax01"
        Me.txtDipMax01.Style = "text-align: center; "
        Me.txtDipMax01.Text = Nothing
        Me.txtDipMax01.Top = 0.4395833!
        Me.txtDipMax01.Width = 0.472441!
        '
        'txtDipMax02
        '
        Me.txtDipMax02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax02.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax02.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax02.Height = 0.1496063!
        Me.txtDipMax02.Left = 1.333333!
        Me.txtDipMax02.Name = "txtDipMax02"
        Me.txtDipMax02.Style = "text-align: center; "
        Me.txtDipMax02.Text = Nothing
        Me.txtDipMax02.Top = 0.4395833!
        Me.txtDipMax02.Width = 0.472441!
        '
        'txtDipMax03
        '
        Me.txtDipMax03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax03.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax03.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax03.Height = 0.1496063!
        Me.txtDipMax03.Left = 1.822916!
        Me.txtDipMax03.Name = "txtDipMax03"
        Me.txtDipMax03.Style = "text-align: center; "
        Me.txtDipMax03.Text = Nothing
        Me.txtDipMax03.Top = 0.4395833!
        Me.txtDipMax03.Width = 0.472441!
        '
        'txtDipMax04
        '
        Me.txtDipMax04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax04.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax04.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax04.Height = 0.1496063!
        Me.txtDipMax04.Left = 2.3125!
        Me.txtDipMax04.Name = "txtDipMax04"
        Me.txtDipMax04.Style = "text-align: center; "
        Me.txtDipMax04.Text = Nothing
        Me.txtDipMax04.Top = 0.4395833!
        Me.txtDipMax04.Width = 0.472441!
        '
        'txtDipMax05
        '
        Me.txtDipMax05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax05.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax05.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax05.Height = 0.1496063!
        Me.txtDipMax05.Left = 2.802083!
        Me.txtDipMax05.Name = "txtDipMax05"
        Me.txtDipMax05.Style = "text-align: center; "
        Me.txtDipMax05.Text = Nothing
        Me.txtDipMax05.Top = 0.4395833!
        Me.txtDipMax05.Width = 0.472441!
        '
        'txtDipMax06
        '
        Me.txtDipMax06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax06.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax06.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax06.Height = 0.1496063!
        Me.txtDipMax06.Left = 3.291666!
        Me.txtDipMax06.Name = "txtDipMax06"
        Me.txtDipMax06.Style = "text-align: center; "
        Me.txtDipMax06.Text = Nothing
        Me.txtDipMax06.Top = 0.4395833!
        Me.txtDipMax06.Width = 0.472441!
        '
        'txtDipMax07
        '
        Me.txtDipMax07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax07.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax07.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax07.Height = 0.1496063!
        Me.txtDipMax07.Left = 3.78125!
        Me.txtDipMax07.Name = "txtDipMax07"
        Me.txtDipMax07.Style = "text-align: center; "
        Me.txtDipMax07.Text = Nothing
        Me.txtDipMax07.Top = 0.4395833!
        Me.txtDipMax07.Width = 0.472441!
        '
        'txtDipMax08
        '
        Me.txtDipMax08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax08.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax08.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax08.Height = 0.1496063!
        Me.txtDipMax08.Left = 4.270833!
        Me.txtDipMax08.Name = "txtDipMax08"
        Me.txtDipMax08.Style = "text-align: center; "
        Me.txtDipMax08.Text = Nothing
        Me.txtDipMax08.Top = 0.4395833!
        Me.txtDipMax08.Width = 0.472441!
        '
        'txtDipMax09
        '
        Me.txtDipMax09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax09.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax09.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax09.Height = 0.1496063!
        Me.txtDipMax09.Left = 4.760416!
        Me.txtDipMax09.Name = "txtDipMax09"
        Me.txtDipMax09.Style = "text-align: center; "
        Me.txtDipMax09.Text = Nothing
        Me.txtDipMax09.Top = 0.4395833!
        Me.txtDipMax09.Width = 0.472441!
        '
        'txtDipMax10
        '
        Me.txtDipMax10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax10.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax10.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax10.Height = 0.1496063!
        Me.txtDipMax10.Left = 5.25!
        Me.txtDipMax10.Name = "txtDipMax10"
        Me.txtDipMax10.Style = "text-align: center; "
        Me.txtDipMax10.Text = Nothing
        Me.txtDipMax10.Top = 0.4395833!
        Me.txtDipMax10.Width = 0.472441!
        '
        'txtDipMax11
        '
        Me.txtDipMax11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax11.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax11.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax11.Height = 0.1496063!
        Me.txtDipMax11.Left = 5.739583!
        Me.txtDipMax11.Name = "txtDipMax11"
        Me.txtDipMax11.Style = "text-align: center; "
        Me.txtDipMax11.Text = Nothing
        Me.txtDipMax11.Top = 0.4395833!
        Me.txtDipMax11.Width = 0.472441!
        '
        'txtDipMax12
        '
        Me.txtDipMax12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax12.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax12.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax12.Height = 0.1496063!
        Me.txtDipMax12.Left = 6.229167!
        Me.txtDipMax12.Name = "txtDipMax12"
        Me.txtDipMax12.Style = "text-align: center; "
        Me.txtDipMax12.Text = Nothing
        Me.txtDipMax12.Top = 0.4395833!
        Me.txtDipMax12.Width = 0.472441!
        '
        'txtDipMax13
        '
        Me.txtDipMax13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax13.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax13.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax13.Height = 0.1496063!
        Me.txtDipMax13.Left = 6.71875!
        Me.txtDipMax13.Name = "txtDipMax13"
        Me.txtDipMax13.Style = "text-align: center; "
        Me.txtDipMax13.Text = Nothing
        Me.txtDipMax13.Top = 0.4395833!
        Me.txtDipMax13.Width = 0.472441!
        '
        'txtDipMax14
        '
        Me.txtDipMax14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax14.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax14.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax14.Height = 0.1496063!
        Me.txtDipMax14.Left = 7.208333!
        Me.txtDipMax14.Name = "txtDipMax14"
        Me.txtDipMax14.Style = "text-align: center; "
        Me.txtDipMax14.Text = Nothing
        Me.txtDipMax14.Top = 0.4395833!
        Me.txtDipMax14.Width = 0.472441!
        '
        'txtDipMax15
        '
        Me.txtDipMax15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax15.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax15.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax15.Height = 0.1496063!
        Me.txtDipMax15.Left = 7.697917!
        Me.txtDipMax15.Name = "txtDipMax15"
        Me.txtDipMax15.Style = "text-align: center; "
        Me.txtDipMax15.Text = Nothing
        Me.txtDipMax15.Top = 0.4395833!
        Me.txtDipMax15.Width = 0.472441!
        '
        'txtDipMax16
        '
        Me.txtDipMax16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax16.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax16.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax16.Height = 0.1496063!
        Me.txtDipMax16.Left = 8.1875!
        Me.txtDipMax16.Name = "txtDipMax16"
        Me.txtDipMax16.Style = "text-align: center; "
        Me.txtDipMax16.Text = Nothing
        Me.txtDipMax16.Top = 0.4395833!
        Me.txtDipMax16.Width = 0.472441!
        '
        'txtDipMax17
        '
        Me.txtDipMax17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax17.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax17.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax17.Height = 0.1496063!
        Me.txtDipMax17.Left = 8.677085!
        Me.txtDipMax17.Name = "txtDipMax17"
        Me.txtDipMax17.Style = "text-align: center; "
        Me.txtDipMax17.Text = Nothing
        Me.txtDipMax17.Top = 0.4395833!
        Me.txtDipMax17.Width = 0.472441!
        '
        'txtDipMax18
        '
        Me.txtDipMax18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDipMax18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDipMax18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax18.Border.RightColor = System.Drawing.Color.Black
        Me.txtDipMax18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDipMax18.Border.TopColor = System.Drawing.Color.Black
        Me.txtDipMax18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
