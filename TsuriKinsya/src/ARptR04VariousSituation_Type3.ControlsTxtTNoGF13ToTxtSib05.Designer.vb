Partial Public Class ARptR04VariousSituation_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Friend WithEvents txtTNoGF13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib05 As DataDynamics.ActiveReports.TextBox
End Class
