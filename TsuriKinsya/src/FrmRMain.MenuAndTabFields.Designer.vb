Imports Gslsn08.Win.Forms

Partial Class FrmRMain
    Inherits System.Windows.Forms.Form

    Private WithEvents msp As System.Windows.Forms.MenuStrip
    Private WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspCalc As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspFileOpen As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspFileSave As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspMainMenu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmEdit As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspAllClear As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspCut As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspCopy As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspPaste As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmTool As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspTaniTrans As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspWireRopeMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspPowerLineMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspAutoSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspVerInfo As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents gpbTani As System.Windows.Forms.GroupBox
    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton
    Friend WithEvents gpbS01 As System.Windows.Forms.GroupBox
    Private WithEvents gpbLineName As System.Windows.Forms.GroupBox
    Friend WithEvents txtLineName As TextBox_Cust
    Private WithEvents btnJyoukenZu01 As System.Windows.Forms.Button
    Friend WithEvents dgvS01 As DataGridView_Cust
    Private WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents rtxtHelp As System.Windows.Forms.RichTextBox
    Private WithEvents tclJyoutaiSettei As System.Windows.Forms.TabControl
    Private WithEvents tabTenkai As System.Windows.Forms.TabPage
    Private WithEvents tabEnsen As System.Windows.Forms.TabPage
    Friend WithEvents tabKaisyuu As System.Windows.Forms.TabPage
    Friend WithEvents gpbJyoutaiSettei As System.Windows.Forms.GroupBox
    Friend WithEvents gpbENS03 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbENS02 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbENS02_HikiRD As ComboBox_Cust
    Friend WithEvents cmbENS02_Hiki As ComboBox_Cust
    Friend WithEvents cmbENS02_RenketsuRope As ComboBox_Cust
    Friend WithEvents txtENS02_TsukeTensionZoukaritsu As TextBox_Cust
End Class
