Partial Class FrmRMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtENS02_TsukeIniTension As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbENS02_Tsuke As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents cmbENS02_TsukeRD As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtENS02_ShijiTensionZoukaritsu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtENS02_ShijiDanseiKeisuu As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbENS02_Shiji As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents cmbENS02_ShijiRD As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtENS03_SentanWeightOther As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtENS03_TsuriWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtENS03_SentanWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents cmbENS03_EnsenHoukou As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtENS03_MaxShijiTenTension As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtENS03_TsuriSpace As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents lblENS03_MaxShijiTenTensionTani As System.Windows.Forms.Label
    Friend WithEvents txtENS03_SGWind As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtENS03_ShijikiWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtENS03_TsuriDanmenseki As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents gpbTTS03 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbTTS03_TenkaiHoukou As Gslsn08.Win.Forms.ComboBox_Cust
    Friend WithEvents txtTTS03_SGWind As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTTS03_MaxShijiTenTension As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTTS03_ShijikiWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTTS03_TsuriSpace As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTTS03_TsuriDanmenseki As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents txtTTS03_TsuriWeight As Gslsn08.Win.Forms.TextBox_Cust
    Friend WithEvents lblTTS03_MaxShijiTenTensionTani As System.Windows.Forms.Label
    Friend WithEvents txtTTS03_SentanWeightOther As Gslsn08.Win.Forms.TextBox_Cust
End Class
