Partial Class FrmTMain
    Inherits System.Windows.Forms.Form

    Private WithEvents clmPLAllDanmenseki As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents clmPLChokkei As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents clmPLTaniWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents clmPLTyoryoku As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents clmPLSyubetsu As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents clmPLSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents clmPLDanseiKeisuu As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents lblWRDanseiKeisuuTani As System.Windows.Forms.Label
    Private WithEvents txtSGWidthRenketsuRopeTaniWeight As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGSaikaPlWrChokkei As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGHeightRenketsuRopeRealLength As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGWidthRenketsuRopeChokkei As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGSaikaPlWrTaniWeight As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGHeightRenketsuRopeTaniWeight As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGWind As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGMinEnsenTension As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGAvrTsurikinSpace As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGTsurikinDanmenseki As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtSGTsurikinWeight As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents lblMinEnsenTensionTani As System.Windows.Forms.Label
    Private WithEvents gpbMSK As System.Windows.Forms.GroupBox
    Private WithEvents txtMSKSaikaPlWrChokkei As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKHeightRenketsuRopeRealLength As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKWidthRenketsuRopeChokkei As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKSaikaPlWrTaniWeight As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKHeightRenketsuRopeTaniWeight As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKWidthRenketsuRopeTaniWeight As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKAvrTsurikinSpace As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKTsurikinDanmenseki As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKTsurikinWeight As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKWind As Gslsn08.Win.Forms.TextBox_Cust
    Private WithEvents txtMSKMaxSouteiTension As Gslsn08.Win.Forms.TextBox_Cust
End Class
