Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents txtFiMax07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVMax21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPMax21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFiMax21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSia42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSib30 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
