<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRSub
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.gpbIniTensionResult = New System.Windows.Forms.GroupBox
        Me.lblMaxKajyuuMaxShijitenTension = New System.Windows.Forms.Label
        Me.lblInitialStartShijitenTension = New System.Windows.Forms.Label
        Me.lblMaxKajyuuShijiJitsutyou = New System.Windows.Forms.Label
        Me.lbInitialShijiJitsutyou = New System.Windows.Forms.Label
        Me.gpbSessyokuKentouResult = New System.Windows.Forms.GroupBox
        Me.dgvSessyokuKentouResult = New Gslsn08.Win.Forms.DataGridView_Cust
        Me.gpb02 = New System.Windows.Forms.GroupBox
        Me.btnGoBackToMainMenu = New System.Windows.Forms.Button
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.gpbTani = New System.Windows.Forms.GroupBox
        Me.rdoPrintSI = New System.Windows.Forms.RadioButton
        Me.rdoPrintCGS = New System.Windows.Forms.RadioButton
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtHelp = New System.Windows.Forms.RichTextBox
        Me.gpbPrint = New System.Windows.Forms.GroupBox
        Me.btnAllSelectCancel = New System.Windows.Forms.Button
        Me.ckb05LoadCoefficient = New System.Windows.Forms.CheckBox
        Me.ckb04VariousConditions = New System.Windows.Forms.CheckBox
        Me.ckb03ChidoTension = New System.Windows.Forms.CheckBox
        Me.ckb02InputJyouken = New System.Windows.Forms.CheckBox
        Me.ckb01SekkeiJyouken = New System.Windows.Forms.CheckBox
        Me.gpb01 = New System.Windows.Forms.GroupBox
        Me.btnSave = New System.Windows.Forms.Button
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Me.gpbIniTensionResult.SuspendLayout()
        Me.gpbSessyokuKentouResult.SuspendLayout()
        CType(Me.dgvSessyokuKentouResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpb02.SuspendLayout()
        Me.gpbTani.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.gpbPrint.SuspendLayout()
        Me.gpb01.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(24, 24)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(197, 12)
        Label1.TabIndex = 0
        Label1.Text = "初期状態支持線実長・・・・・・・"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(24, 48)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(197, 12)
        Label2.TabIndex = 0
        Label2.Text = "初期状態スタート点支持点張力・・"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(24, 72)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(197, 12)
        Label3.TabIndex = 0
        Label3.Text = "最大荷重状態支持線実長・・・・・"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(24, 96)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(197, 12)
        Label4.TabIndex = 0
        Label4.Text = "最大荷重状態最大支持点張力・・・"
        '
        'gpbIniTensionResult
        '
        Me.gpbIniTensionResult.Controls.Add(Me.lblMaxKajyuuMaxShijitenTension)
        Me.gpbIniTensionResult.Controls.Add(Me.lblInitialStartShijitenTension)
        Me.gpbIniTensionResult.Controls.Add(Me.lblMaxKajyuuShijiJitsutyou)
        Me.gpbIniTensionResult.Controls.Add(Me.lbInitialShijiJitsutyou)
        Me.gpbIniTensionResult.Controls.Add(Label4)
        Me.gpbIniTensionResult.Controls.Add(Label3)
        Me.gpbIniTensionResult.Controls.Add(Label2)
        Me.gpbIniTensionResult.Controls.Add(Label1)
        Me.gpbIniTensionResult.Location = New System.Drawing.Point(8, 56)
        Me.gpbIniTensionResult.Name = "gpbIniTensionResult"
        Me.gpbIniTensionResult.Size = New System.Drawing.Size(336, 120)
        Me.gpbIniTensionResult.TabIndex = 1
        Me.gpbIniTensionResult.TabStop = False
        Me.gpbIniTensionResult.Text = "初期張力計算結果"
        '
        'lblMaxKajyuuMaxShijitenTension
        '
        Me.lblMaxKajyuuMaxShijitenTension.AutoSize = True
        Me.lblMaxKajyuuMaxShijitenTension.Location = New System.Drawing.Point(240, 96)
        Me.lblMaxKajyuuMaxShijitenTension.Name = "lblMaxKajyuuMaxShijitenTension"
        Me.lblMaxKajyuuMaxShijitenTension.Size = New System.Drawing.Size(65, 12)
        Me.lblMaxKajyuuMaxShijitenTension.TabIndex = 1
        Me.lblMaxKajyuuMaxShijitenTension.Text = "@@@1 [@@2]"
        '
        'lblInitialStartShijitenTension
        '
        Me.lblInitialStartShijitenTension.AutoSize = True
        Me.lblInitialStartShijitenTension.Location = New System.Drawing.Point(240, 48)
        Me.lblInitialStartShijitenTension.Name = "lblInitialStartShijitenTension"
        Me.lblInitialStartShijitenTension.Size = New System.Drawing.Size(65, 12)
        Me.lblInitialStartShijitenTension.TabIndex = 1
        Me.lblInitialStartShijitenTension.Text = "@@@1 [@@2]"
        '
        'lblMaxKajyuuShijiJitsutyou
        '
        Me.lblMaxKajyuuShijiJitsutyou.AutoSize = True
        Me.lblMaxKajyuuShijiJitsutyou.Location = New System.Drawing.Point(240, 72)
        Me.lblMaxKajyuuShijiJitsutyou.Name = "lblMaxKajyuuShijiJitsutyou"
        Me.lblMaxKajyuuShijiJitsutyou.Size = New System.Drawing.Size(65, 12)
        Me.lblMaxKajyuuShijiJitsutyou.TabIndex = 1
        Me.lblMaxKajyuuShijiJitsutyou.Text = "@@@@ [ m ]"
        '
        'lbInitialShijiJitsutyou
        '
        Me.lbInitialShijiJitsutyou.AutoSize = True
        Me.lbInitialShijiJitsutyou.Location = New System.Drawing.Point(240, 24)
        Me.lbInitialShijiJitsutyou.Name = "lbInitialShijiJitsutyou"
        Me.lbInitialShijiJitsutyou.Size = New System.Drawing.Size(65, 12)
        Me.lbInitialShijiJitsutyou.TabIndex = 1
        Me.lbInitialShijiJitsutyou.Text = "@@@@ [ m ]"
        '
        'gpbSessyokuKentouResult
        '
        Me.gpbSessyokuKentouResult.Controls.Add(Me.dgvSessyokuKentouResult)
        Me.gpbSessyokuKentouResult.Location = New System.Drawing.Point(8, 184)
        Me.gpbSessyokuKentouResult.Name = "gpbSessyokuKentouResult"
        Me.gpbSessyokuKentouResult.Size = New System.Drawing.Size(624, 288)
        Me.gpbSessyokuKentouResult.TabIndex = 2
        Me.gpbSessyokuKentouResult.TabStop = False
        Me.gpbSessyokuKentouResult.Text = "障害物との接触検討結果"
        '
        'dgvSessyokuKentouResult
        '
        Me.dgvSessyokuKentouResult.AllowUserToAddRows = False
        Me.dgvSessyokuKentouResult.AllowUserToDeleteRows = False
        Me.dgvSessyokuKentouResult.AllowUserToResizeColumns = False
        Me.dgvSessyokuKentouResult.AllowUserToResizeRows = False
        Me.dgvSessyokuKentouResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSessyokuKentouResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvSessyokuKentouResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSessyokuKentouResult.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvSessyokuKentouResult.Location = New System.Drawing.Point(8, 24)
        Me.dgvSessyokuKentouResult.Name = "dgvSessyokuKentouResult"
        Me.dgvSessyokuKentouResult.ReadOnly = True
        Me.dgvSessyokuKentouResult.RowHeadersVisible = False
        Me.dgvSessyokuKentouResult.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvSessyokuKentouResult.RowTemplate.Height = 21
        Me.dgvSessyokuKentouResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSessyokuKentouResult.Size = New System.Drawing.Size(608, 256)
        Me.dgvSessyokuKentouResult.TabIndex = 0
        Me.dgvSessyokuKentouResult.TabStop = False
        '
        'gpb02
        '
        Me.gpb02.Controls.Add(Me.btnGoBackToMainMenu)
        Me.gpb02.Location = New System.Drawing.Point(640, 432)
        Me.gpb02.Name = "gpb02"
        Me.gpb02.Size = New System.Drawing.Size(136, 40)
        Me.gpb02.TabIndex = 5
        Me.gpb02.TabStop = False
        '
        'btnGoBackToMainMenu
        '
        Me.btnGoBackToMainMenu.Location = New System.Drawing.Point(8, 12)
        Me.btnGoBackToMainMenu.Name = "btnGoBackToMainMenu"
        Me.btnGoBackToMainMenu.Size = New System.Drawing.Size(120, 23)
        Me.btnGoBackToMainMenu.TabIndex = 0
        Me.btnGoBackToMainMenu.Text = "メインメニューへ"
        Me.btnGoBackToMainMenu.UseVisualStyleBackColor = True
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(72, 12)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(56, 23)
        Me.btnPre.TabIndex = 1
        Me.btnPre.Text = "前　へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(72, 176)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(56, 23)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'gpbTani
        '
        Me.gpbTani.Controls.Add(Me.rdoPrintSI)
        Me.gpbTani.Controls.Add(Me.rdoPrintCGS)
        Me.gpbTani.Location = New System.Drawing.Point(8, 8)
        Me.gpbTani.Name = "gpbTani"
        Me.gpbTani.Size = New System.Drawing.Size(336, 40)
        Me.gpbTani.TabIndex = 0
        Me.gpbTani.TabStop = False
        Me.gpbTani.Text = "表示（印刷）単位の切替"
        '
        'rdoPrintSI
        '
        Me.rdoPrintSI.AutoSize = True
        Me.rdoPrintSI.ForeColor = System.Drawing.Color.Blue
        Me.rdoPrintSI.Location = New System.Drawing.Point(40, 15)
        Me.rdoPrintSI.Name = "rdoPrintSI"
        Me.rdoPrintSI.Size = New System.Drawing.Size(119, 16)
        Me.rdoPrintSI.TabIndex = 0
        Me.rdoPrintSI.TabStop = True
        Me.rdoPrintSI.Text = "SI単位系  [ kN ]"
        Me.rdoPrintSI.UseVisualStyleBackColor = True
        '
        'rdoPrintCGS
        '
        Me.rdoPrintCGS.AutoSize = True
        Me.rdoPrintCGS.ForeColor = System.Drawing.Color.Blue
        Me.rdoPrintCGS.Location = New System.Drawing.Point(184, 15)
        Me.rdoPrintCGS.Name = "rdoPrintCGS"
        Me.rdoPrintCGS.Size = New System.Drawing.Size(125, 16)
        Me.rdoPrintCGS.TabIndex = 1
        Me.rdoPrintCGS.TabStop = True
        Me.rdoPrintCGS.Text = "CGS単位系 [ kgf ]"
        Me.rdoPrintCGS.UseVisualStyleBackColor = True
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtHelp)
        Me.gpbMessage.Location = New System.Drawing.Point(352, 8)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(424, 168)
        Me.gpbMessage.TabIndex = 5
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtHelp
        '
        Me.rtxtHelp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtxtHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtHelp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtHelp.ForeColor = System.Drawing.Color.Black
        Me.rtxtHelp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.rtxtHelp.Location = New System.Drawing.Point(8, 16)
        Me.rtxtHelp.Name = "rtxtHelp"
        Me.rtxtHelp.ReadOnly = True
        Me.rtxtHelp.Size = New System.Drawing.Size(408, 144)
        Me.rtxtHelp.TabIndex = 59
        Me.rtxtHelp.TabStop = False
        Me.rtxtHelp.Text = ""
        '
        'gpbPrint
        '
        Me.gpbPrint.Controls.Add(Me.btnAllSelectCancel)
        Me.gpbPrint.Controls.Add(Me.ckb05LoadCoefficient)
        Me.gpbPrint.Controls.Add(Me.ckb04VariousConditions)
        Me.gpbPrint.Controls.Add(Me.btnPrint)
        Me.gpbPrint.Controls.Add(Me.ckb03ChidoTension)
        Me.gpbPrint.Controls.Add(Me.ckb02InputJyouken)
        Me.gpbPrint.Controls.Add(Me.ckb01SekkeiJyouken)
        Me.gpbPrint.Location = New System.Drawing.Point(640, 184)
        Me.gpbPrint.Name = "gpbPrint"
        Me.gpbPrint.Size = New System.Drawing.Size(136, 208)
        Me.gpbPrint.TabIndex = 3
        Me.gpbPrint.TabStop = False
        Me.gpbPrint.Text = "印　刷"
        '
        'btnAllSelectCancel
        '
        Me.btnAllSelectCancel.Location = New System.Drawing.Point(8, 176)
        Me.btnAllSelectCancel.Name = "btnAllSelectCancel"
        Me.btnAllSelectCancel.Size = New System.Drawing.Size(56, 23)
        Me.btnAllSelectCancel.TabIndex = 0
        Me.btnAllSelectCancel.Text = "全解除"
        Me.btnAllSelectCancel.UseVisualStyleBackColor = True
        '
        'ckb05LoadCoefficient
        '
        Me.ckb05LoadCoefficient.AutoSize = True
        Me.ckb05LoadCoefficient.Checked = True
        Me.ckb05LoadCoefficient.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckb05LoadCoefficient.Location = New System.Drawing.Point(21, 152)
        Me.ckb05LoadCoefficient.Name = "ckb05LoadCoefficient"
        Me.ckb05LoadCoefficient.Size = New System.Drawing.Size(96, 16)
        Me.ckb05LoadCoefficient.TabIndex = 5
        Me.ckb05LoadCoefficient.Text = " 負 荷 係 数"
        Me.ckb05LoadCoefficient.UseVisualStyleBackColor = True
        '
        'ckb04VariousConditions
        '
        Me.ckb04VariousConditions.AutoSize = True
        Me.ckb04VariousConditions.Checked = True
        Me.ckb04VariousConditions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckb04VariousConditions.Location = New System.Drawing.Point(21, 120)
        Me.ckb04VariousConditions.Name = "ckb04VariousConditions"
        Me.ckb04VariousConditions.Size = New System.Drawing.Size(96, 16)
        Me.ckb04VariousConditions.TabIndex = 4
        Me.ckb04VariousConditions.Text = " 各 種 状 況"
        Me.ckb04VariousConditions.UseVisualStyleBackColor = True
        '
        'ckb03ChidoTension
        '
        Me.ckb03ChidoTension.AutoSize = True
        Me.ckb03ChidoTension.Checked = True
        Me.ckb03ChidoTension.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckb03ChidoTension.Location = New System.Drawing.Point(21, 88)
        Me.ckb03ChidoTension.Name = "ckb03ChidoTension"
        Me.ckb03ChidoTension.Size = New System.Drawing.Size(96, 16)
        Me.ckb03ChidoTension.TabIndex = 3
        Me.ckb03ChidoTension.Text = " 弛 度 張 力"
        Me.ckb03ChidoTension.UseVisualStyleBackColor = True
        '
        'ckb02InputJyouken
        '
        Me.ckb02InputJyouken.AutoSize = True
        Me.ckb02InputJyouken.Checked = True
        Me.ckb02InputJyouken.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckb02InputJyouken.Location = New System.Drawing.Point(21, 56)
        Me.ckb02InputJyouken.Name = "ckb02InputJyouken"
        Me.ckb02InputJyouken.Size = New System.Drawing.Size(96, 16)
        Me.ckb02InputJyouken.TabIndex = 2
        Me.ckb02InputJyouken.Text = " 入 力 条 件"
        Me.ckb02InputJyouken.UseVisualStyleBackColor = True
        '
        'ckb01SekkeiJyouken
        '
        Me.ckb01SekkeiJyouken.AutoSize = True
        Me.ckb01SekkeiJyouken.Checked = True
        Me.ckb01SekkeiJyouken.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckb01SekkeiJyouken.Location = New System.Drawing.Point(21, 24)
        Me.ckb01SekkeiJyouken.Name = "ckb01SekkeiJyouken"
        Me.ckb01SekkeiJyouken.Size = New System.Drawing.Size(102, 16)
        Me.ckb01SekkeiJyouken.TabIndex = 1
        Me.ckb01SekkeiJyouken.Text = " 鉄塔縦断条件"
        Me.ckb01SekkeiJyouken.UseVisualStyleBackColor = True
        '
        'gpb01
        '
        Me.gpb01.Controls.Add(Me.btnSave)
        Me.gpb01.Controls.Add(Me.btnPre)
        Me.gpb01.Location = New System.Drawing.Point(640, 392)
        Me.gpb01.Name = "gpb01"
        Me.gpb01.Size = New System.Drawing.Size(136, 40)
        Me.gpb01.TabIndex = 4
        Me.gpb01.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(8, 12)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(56, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "保　存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'FrmRSub
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 481)
        Me.Controls.Add(Me.gpb01)
        Me.Controls.Add(Me.gpbPrint)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpb02)
        Me.Controls.Add(Me.gpbTani)
        Me.Controls.Add(Me.gpbSessyokuKentouResult)
        Me.Controls.Add(Me.gpbIniTensionResult)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmRSub"
        Me.Text = "吊金車による延線施工設計計算・連続径間"
        Me.gpbIniTensionResult.ResumeLayout(False)
        Me.gpbIniTensionResult.PerformLayout()
        Me.gpbSessyokuKentouResult.ResumeLayout(False)
        CType(Me.dgvSessyokuKentouResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpb02.ResumeLayout(False)
        Me.gpbTani.ResumeLayout(False)
        Me.gpbTani.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        Me.gpbPrint.ResumeLayout(False)
        Me.gpbPrint.PerformLayout()
        Me.gpb01.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents gpb02 As System.Windows.Forms.GroupBox
    Private WithEvents btnGoBackToMainMenu As System.Windows.Forms.Button
    Private WithEvents btnPre As System.Windows.Forms.Button
    Private WithEvents gpbTani As System.Windows.Forms.GroupBox
    Private WithEvents rdoPrintSI As System.Windows.Forms.RadioButton
    Private WithEvents rdoPrintCGS As System.Windows.Forms.RadioButton
    Private WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents rtxtHelp As System.Windows.Forms.RichTextBox
    Private WithEvents gpbIniTensionResult As System.Windows.Forms.GroupBox
    Private WithEvents gpbSessyokuKentouResult As System.Windows.Forms.GroupBox
    Private WithEvents lblInitialStartShijitenTension As System.Windows.Forms.Label
    Private WithEvents lblMaxKajyuuShijiJitsutyou As System.Windows.Forms.Label
    Private WithEvents lbInitialShijiJitsutyou As System.Windows.Forms.Label
    Private WithEvents lblMaxKajyuuMaxShijitenTension As System.Windows.Forms.Label
    Private WithEvents dgvSessyokuKentouResult As Gslsn08.Win.Forms.DataGridView_Cust
    Private WithEvents gpbPrint As System.Windows.Forms.GroupBox
    Private WithEvents ckb01SekkeiJyouken As System.Windows.Forms.CheckBox
    Private WithEvents ckb05LoadCoefficient As System.Windows.Forms.CheckBox
    Private WithEvents ckb04VariousConditions As System.Windows.Forms.CheckBox
    Private WithEvents ckb03ChidoTension As System.Windows.Forms.CheckBox
    Private WithEvents ckb02InputJyouken As System.Windows.Forms.CheckBox
    Private WithEvents btnAllSelectCancel As System.Windows.Forms.Button
    Friend WithEvents gpb01 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
