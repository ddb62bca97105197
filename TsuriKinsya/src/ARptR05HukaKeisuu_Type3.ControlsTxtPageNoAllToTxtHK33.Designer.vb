Partial Public Class ARptR05HukaKeisuu_Type3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport デザイナで生成されたコード "

    Friend WithEvents txtPageNoAll As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMainTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtLineNameTCount As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKentouJyoutai As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents GroupHeader2 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter2 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtJyoutaiNo1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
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
    Friend WithEvents txtHK21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHK33 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
