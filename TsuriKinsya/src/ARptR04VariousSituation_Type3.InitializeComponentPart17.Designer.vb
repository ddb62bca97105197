Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary>
    '''txtTNoGF16 控件。
    '''</summary>
    Private WithEvents txtTNoGF16 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtTNoGF17 控件。
    '''</summary>
    Private WithEvents txtTNoGF17 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox20 控件。
    '''</summary>
    Private WithEvents TextBox20 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtTNoGF18 控件。
    '''</summary>
    Private WithEvents txtTNoGF18 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtTNoGF19 控件。
    '''</summary>
    Private WithEvents txtTNoGF19 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtTNoGF20 控件。
    '''</summary>
    Private WithEvents txtTNoGF20 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtTNoGF21 控件。
    '''</summary>
    Private WithEvents txtTNoGF21 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Line9 控件。
    '''</summary>
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''txtFiMax01 控件。
    '''</summary>
    Private WithEvents txtFiMax01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax02 控件。
    '''</summary>
    Private WithEvents txtFiMax02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax03 控件。
    '''</summary>
    Private WithEvents txtFiMax03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax04 控件。
    '''</summary>
    Private WithEvents txtFiMax04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax05 控件。
    '''</summary>
    Private WithEvents txtFiMax05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax06 控件。
    '''</summary>
    Private WithEvents txtFiMax06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax07 控件。
    '''</summary>
    Private WithEvents txtFiMax07 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax08 控件。
    '''</summary>
    Private WithEvents txtFiMax08 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax09 控件。
    '''</summary>
    Private WithEvents txtFiMax09 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax10 控件。
    '''</summary>
    Private WithEvents txtFiMax10 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax11 控件。
    '''</summary>
    Private WithEvents txtFiMax11 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax12 控件。
    '''</summary>
    Private WithEvents txtFiMax12 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax13 控件。
    '''</summary>
    Private WithEvents txtFiMax13 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax14 控件。
    '''</summary>
    Private WithEvents txtFiMax14 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax15 控件。
    '''</summary>
    Private WithEvents txtFiMax15 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax16 控件。
    '''</summary>
    Private WithEvents txtFiMax16 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax17 控件。
    '''</summary>
    Private WithEvents txtFiMax17 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax18 控件。
    '''</summary>
    Private WithEvents txtFiMax18 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax19 控件。
    '''</summary>
    Private WithEvents txtFiMax19 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax20 控件。
    '''</summary>
    Private WithEvents txtFiMax20 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''TextBox26 控件。
    '''</summary>
    Private WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtVMax21 控件。
    '''</summary>
    Private WithEvents txtVMax21 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtPMax21 控件。
    '''</summary>
    Private WithEvents txtPMax21 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtFiMax21 控件。
    '''</summary>
    Private WithEvents txtFiMax21 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Line11 控件。
    '''</summary>
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''Line13 控件。
    '''</summary>
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''txtVMax22 控件。
    '''</summary>
    Private WithEvents txtVMax22 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtVMax23 控件。
    '''</summary>
    Private WithEvents txtVMax23 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtVMax24 控件。
    '''</summary>
    Private WithEvents txtVMax24 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtVMax25 控件。
    '''</summary>
    Private WithEvents txtVMax25 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtVMax26 控件。
    '''</summary>
    Private WithEvents txtVMax26 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''txtVMax27 控件。
    '''</summary>
    Private WithEvents txtVMax27 As DataDynamics.ActiveReports.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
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
        Me.TextBox20.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox20.Height = 0.1574803!
        Me.TextBox20.Left = 0!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: center; "
        Me.TextBox20.Text = "No."
        Me.TextBox20.Top = 0.2418799!
        Me.TextBox20.Width = 0.472441!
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
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 3.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.9868446!
        Me.Line9.Width = 10.90158!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 10.90158!
        Me.Line9.Y1 = 0.9868446!
        Me.Line9.Y2 = 0.9868446!
        Me.txtFiMax01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax01.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax01.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax01.Height = 0.1496063!
        Me.txtFiMax01.Left = 0.6041667!
        Me.txtFiMax01.Name = "txtFiMax01"
        Me.txtFiMax01.Style = "text-align: center; "
        Me.txtFiMax01.Text = Nothing
        Me.txtFiMax01.Top = 0.8092854!
        Me.txtFiMax01.Width = 0.472441!
        Me.txtFiMax02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax02.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax02.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax02.Height = 0.1496063!
        Me.txtFiMax02.Left = 1.09375!
        Me.txtFiMax02.Name = "txtFiMax02"
        Me.txtFiMax02.Style = "text-align: center; "
        Me.txtFiMax02.Text = Nothing
        Me.txtFiMax02.Top = 0.8092854!
        Me.txtFiMax02.Width = 0.472441!
        Me.txtFiMax03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax03.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax03.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax03.Height = 0.1496063!
        Me.txtFiMax03.Left = 1.583333!
        Me.txtFiMax03.Name = "txtFiMax03"
        Me.txtFiMax03.Style = "text-align: center; "
        Me.txtFiMax03.Text = Nothing
        Me.txtFiMax03.Top = 0.8092854!
        Me.txtFiMax03.Width = 0.472441!
        Me.txtFiMax04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax04.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax04.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax04.Height = 0.1496063!
        Me.txtFiMax04.Left = 2.072917!
        Me.txtFiMax04.Name = "txtFiMax04"
        Me.txtFiMax04.Style = "text-align: center; "
        Me.txtFiMax04.Text = Nothing
        Me.txtFiMax04.Top = 0.8092854!
        Me.txtFiMax04.Width = 0.472441!
        Me.txtFiMax05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax05.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax05.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax05.Height = 0.1496063!
        Me.txtFiMax05.Left = 2.5625!
        Me.txtFiMax05.Name = "txtFiMax05"
        Me.txtFiMax05.Style = "text-align: center; "
        Me.txtFiMax05.Text = Nothing
        Me.txtFiMax05.Top = 0.8092854!
        Me.txtFiMax05.Width = 0.472441!
        Me.txtFiMax06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax06.Border.RightColor = System.Drawing.Color.Black
        Me.txtFiMax06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax06.Border.TopColor = System.Drawing.Color.Black
        Me.txtFiMax06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax06.Height = 0.1496063!
        Me.txtFiMax06.Left = 3.052083!
        Me.txtFiMax06.Name = "txtFiMax06"
        Me.txtFiMax06.Style = "text-align: center; "
        Me.txtFiMax06.Text = Nothing
        Me.txtFiMax06.Top = 0.8092854!
        Me.txtFiMax06.Width = 0.472441!
        Me.txtFiMax07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFiMax07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFiMax07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFiMax07.Border.RightColor = System.Drawing.Color.Black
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
        Me.Line11.Border.BottomColor = System.Drawing.Color.Black
        Me.Line11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.LeftColor = System.Drawing.Color.Black
        Me.Line11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.RightColor = System.Drawing.Color.Black
        Me.Line11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.TopColor = System.Drawing.Color.Black
        Me.Line11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Height = 0!
        Me.Line11.Left = 0!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 1.189757!
        Me.Line11.Width = 10.90158!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 10.90158!
        Me.Line11.Y1 = 1.189757!
        Me.Line11.Y2 = 1.189757!
        Me.Line13.Border.BottomColor = System.Drawing.Color.Black
        Me.Line13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.LeftColor = System.Drawing.Color.Black
        Me.Line13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.RightColor = System.Drawing.Color.Black
        Me.Line13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.TopColor = System.Drawing.Color.Black
        Me.Line13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Height = 0!
        Me.Line13.Left = 0!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 1.379816!
        Me.Line13.Width = 10.90158!
        Me.Line13.X1 = 0!
        Me.Line13.X2 = 10.90158!
        Me.Line13.Y1 = 1.379816!
        Me.Line13.Y2 = 1.379816!
        Me.txtVMax22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax22.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax22.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax22.Height = 0.1496063!
        Me.txtVMax22.Left = 0.6041667!
        Me.txtVMax22.Name = "txtVMax22"
        Me.txtVMax22.Style = "text-align: center; "
        Me.txtVMax22.Text = Nothing
        Me.txtVMax22.Top = 1.212673!
        Me.txtVMax22.Width = 0.472441!
        Me.txtVMax23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax23.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax23.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax23.Height = 0.1496063!
        Me.txtVMax23.Left = 1.09375!
        Me.txtVMax23.Name = "txtVMax23"
        Me.txtVMax23.Style = "text-align: center; "
        Me.txtVMax23.Text = Nothing
        Me.txtVMax23.Top = 1.212673!
        Me.txtVMax23.Width = 0.472441!
        Me.txtVMax24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax24.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax24.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax24.Height = 0.1496063!
        Me.txtVMax24.Left = 1.583333!
        Me.txtVMax24.Name = "txtVMax24"
        Me.txtVMax24.Style = "text-align: center; "
        Me.txtVMax24.Text = Nothing
        Me.txtVMax24.Top = 1.212673!
        Me.txtVMax24.Width = 0.472441!
        Me.txtVMax25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax25.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax25.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax25.Height = 0.1496063!
        Me.txtVMax25.Left = 2.072917!
        Me.txtVMax25.Name = "txtVMax25"
        Me.txtVMax25.Style = "text-align: center; "
        Me.txtVMax25.Text = Nothing
        Me.txtVMax25.Top = 1.212673!
        Me.txtVMax25.Width = 0.472441!
        Me.txtVMax26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax26.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax26.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax26.Height = 0.1496063!
        Me.txtVMax26.Left = 2.5625!
        Me.txtVMax26.Name = "txtVMax26"
        Me.txtVMax26.Style = "text-align: center; "
        Me.txtVMax26.Text = Nothing
        Me.txtVMax26.Top = 1.212673!
        Me.txtVMax26.Width = 0.472441!
        Me.txtVMax27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtVMax27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtVMax27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax27.Border.RightColor = System.Drawing.Color.Black
        Me.txtVMax27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax27.Border.TopColor = System.Drawing.Color.Black
        Me.txtVMax27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtVMax27.Height = 0.1496063!
        Me.txtVMax27.Left = 3.052083!
        Me.txtVMax27.Name = "txtVMax27"
        Me.txtVMax27.Style = "text-align: center; "
        Me.txtVMax27.Text = Nothing
        Me.txtVMax27.Top = 1.212673!
    End Sub
End Class
