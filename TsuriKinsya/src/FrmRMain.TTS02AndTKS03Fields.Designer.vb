Partial Class FrmRMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtTTS03_SentanWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents gpbTTS02 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbTKS03 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTKS03_KaisyuuHoukou As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTKS03_SGWind As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTKS03_MaxShijiTenTension As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTKS03_ShijikiWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTKS03_TsuriSpace As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTKS03_TsuriDanmenseki As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTKS03_TsuriWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents lblTKS03_MaxShijiTenTensionTani As System.Windows.Forms.Label
    Friend WithEvents txtTKS03_SyuutanWeightOther As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTKS03_SyuutanWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents gpbTKS02 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTTS02_HuzokuRDN As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents cmbTTS02_Huzoku As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTTS02_RenketsuRopeTensionZoukaritsu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbTTS02_Shiji As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTTS02_RenketsuRopeIniTension As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbTTS02_ShijiRD As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTTS02_ShijiDanseiKeisuu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTTS02_HuzokuTensionZoukaritsu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTTS02_ShijiTensionZoukaritsu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbTTS02_RenketsuRope As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTTS02_HuzokuIniTension As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbTKS02_HuzokuRDN As Gslsn08.Win.Forms.ComboBox_Cust

End Class
