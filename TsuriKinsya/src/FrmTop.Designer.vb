<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTop
    Inherits Gslsn08.Win.Forms.Form_Cust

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tspExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.picTitle = New System.Windows.Forms.PictureBox()
        Me.tsmTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspEnsenMainte = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspPowerLineMainte = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspWireRopeMainte = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmVerInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.tspKentouStart = New System.Windows.Forms.ToolStripMenuItem()
        Me.gpbKentouKeikan = New System.Windows.Forms.GroupBox()
        Me.rdoRenzoku = New System.Windows.Forms.RadioButton()
        Me.rdoTandoku = New System.Windows.Forms.RadioButton()
        Me.btnEnsenMainte = New System.Windows.Forms.Button()
        Me.btnKentouStart = New System.Windows.Forms.Button()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.msp = New System.Windows.Forms.MenuStrip()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbxLineName = New Gslsn08.Win.Forms.ListBox_Cust()
        Me.btnExit = New System.Windows.Forms.Button()
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKentouKeikan.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tspExit
        '
        Me.tspExit.Name = "tspExit"
        Me.tspExit.Size = New System.Drawing.Size(102, 22)
        Me.tspExit.Text = "終　了"
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picTitle.Location = New System.Drawing.Point(8, 31)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(416, 88)
        Me.picTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTitle.TabIndex = 9
        Me.picTitle.TabStop = False
        '
        'tsmTool
        '
        Me.tsmTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspEnsenMainte, Me.tspPowerLineMainte, Me.tspWireRopeMainte})
        Me.tsmTool.Name = "tsmTool"
        Me.tsmTool.Size = New System.Drawing.Size(61, 16)
        Me.tsmTool.Text = "ツール(&T)"
        '
        'tspEnsenMainte
        '
        Me.tspEnsenMainte.Name = "tspEnsenMainte"
        Me.tspEnsenMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspEnsenMainte.Text = "延線施工データメンテナンス"
        '
        'tspPowerLineMainte
        '
        Me.tspPowerLineMainte.Name = "tspPowerLineMainte"
        Me.tspPowerLineMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspPowerLineMainte.Text = "電力線データメンテナンス"
        '
        'tspWireRopeMainte
        '
        Me.tspWireRopeMainte.Name = "tspWireRopeMainte"
        Me.tspWireRopeMainte.Size = New System.Drawing.Size(214, 22)
        Me.tspWireRopeMainte.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(99, 6)
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVerInfo})
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Size = New System.Drawing.Size(62, 16)
        Me.tsmHelp.Text = "ヘルプ(&H)"
        '
        'tsmVerInfo
        '
        Me.tsmVerInfo.Name = "tsmVerInfo"
        Me.tsmVerInfo.Size = New System.Drawing.Size(145, 22)
        Me.tsmVerInfo.Text = "バージョン情報..."
        '
        'tspKentouStart
        '
        Me.tspKentouStart.Name = "tspKentouStart"
        Me.tspKentouStart.Size = New System.Drawing.Size(102, 22)
        Me.tspKentouStart.Text = "検　討"
        '
        'gpbKentouKeikan
        '
        Me.gpbKentouKeikan.Controls.Add(Me.rdoRenzoku)
        Me.gpbKentouKeikan.Controls.Add(Me.rdoTandoku)
        Me.gpbKentouKeikan.Location = New System.Drawing.Point(11, 19)
        Me.gpbKentouKeikan.Name = "gpbKentouKeikan"
        Me.gpbKentouKeikan.Size = New System.Drawing.Size(395, 40)
        Me.gpbKentouKeikan.TabIndex = 13
        Me.gpbKentouKeikan.TabStop = False
        Me.gpbKentouKeikan.Text = "検討径間"
        '
        'rdoRenzoku
        '
        Me.rdoRenzoku.AutoSize = True
        Me.rdoRenzoku.Location = New System.Drawing.Point(232, 16)
        Me.rdoRenzoku.Name = "rdoRenzoku"
        Me.rdoRenzoku.Size = New System.Drawing.Size(105, 16)
        Me.rdoRenzoku.TabIndex = 1
        Me.rdoRenzoku.TabStop = True
        Me.rdoRenzoku.Text = "連続径間で計算"
        Me.rdoRenzoku.UseVisualStyleBackColor = True
        '
        'rdoTandoku
        '
        Me.rdoTandoku.AutoSize = True
        Me.rdoTandoku.Location = New System.Drawing.Point(64, 16)
        Me.rdoTandoku.Name = "rdoTandoku"
        Me.rdoTandoku.Size = New System.Drawing.Size(105, 16)
        Me.rdoTandoku.TabIndex = 0
        Me.rdoTandoku.TabStop = True
        Me.rdoTandoku.Text = "単独径間で計算"
        Me.rdoTandoku.UseVisualStyleBackColor = True
        '
        'btnEnsenMainte
        '
        Me.btnEnsenMainte.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnsenMainte.Location = New System.Drawing.Point(11, 206)
        Me.btnEnsenMainte.Name = "btnEnsenMainte"
        Me.btnEnsenMainte.Size = New System.Drawing.Size(160, 23)
        Me.btnEnsenMainte.TabIndex = 7
        Me.btnEnsenMainte.Text = "延線施工データメンテナンス"
        Me.btnEnsenMainte.UseVisualStyleBackColor = True
        '
        'btnKentouStart
        '
        Me.btnKentouStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKentouStart.Location = New System.Drawing.Point(299, 206)
        Me.btnKentouStart.Name = "btnKentouStart"
        Me.btnKentouStart.Size = New System.Drawing.Size(107, 23)
        Me.btnKentouStart.TabIndex = 7
        Me.btnKentouStart.Text = "単独径間で検討"
        Me.btnKentouStart.UseVisualStyleBackColor = True
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspKentouStart, Me.toolStripSeparator2, Me.tspExit})
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(66, 16)
        Me.tsmFile.Text = "ファイル(&F)"
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmTool, Me.tsmHelp})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(433, 20)
        Me.msp.TabIndex = 12
        Me.msp.Text = "MenuStrip1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.gpbKentouKeikan)
        Me.GroupBox1.Controls.Add(Me.lbxLineName)
        Me.GroupBox1.Controls.Add(Me.btnKentouStart)
        Me.GroupBox1.Controls.Add(Me.btnEnsenMainte)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 240)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'lbxLineName
        '
        Me.lbxLineName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbxLineName.FormattingEnabled = True
        Me.lbxLineName.ItemHeight = 12
        Me.lbxLineName.Location = New System.Drawing.Point(11, 62)
        Me.lbxLineName.Name = "lbxLineName"
        Me.lbxLineName.Size = New System.Drawing.Size(395, 136)
        Me.lbxLineName.TabIndex = 8
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(339, 374)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 14
        Me.btnExit.Text = "終　　了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'FrmTop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 401)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.picTitle)
        Me.Controls.Add(Me.msp)
        Me.FormMaximumSize = New System.Drawing.Size(-1, 1000)
        Me.FormMaxWidth = True
        Me.FormMinimumSize = New System.Drawing.Size(-1, 424)
        Me.FormMinWidth = True
        Me.Name = "FrmTop"
        Me.Text = "吊金車による延線施工設計計算(メインメニュー)"
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKentouKeikan.ResumeLayout(False)
        Me.gpbKentouKeikan.PerformLayout()
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents tspExit As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents picTitle As System.Windows.Forms.PictureBox
    Private WithEvents tsmTool As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspEnsenMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspPowerLineMainte As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsmVerInfo As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspKentouStart As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents lbxLineName As Gslsn08.Win.Forms.ListBox_Cust
    Private WithEvents btnKentouStart As System.Windows.Forms.Button
    Private WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents msp As System.Windows.Forms.MenuStrip
    Private WithEvents btnEnsenMainte As System.Windows.Forms.Button
    Private WithEvents gpbKentouKeikan As System.Windows.Forms.GroupBox
    Private WithEvents rdoRenzoku As System.Windows.Forms.RadioButton
    Private WithEvents rdoTandoku As System.Windows.Forms.RadioButton
    Friend WithEvents tspWireRopeMainte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
