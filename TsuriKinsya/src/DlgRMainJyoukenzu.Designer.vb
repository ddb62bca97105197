Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgRMainJyoukenzu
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
        Dim lblSyougaibutsu As System.Windows.Forms.Label
        Dim lblD As System.Windows.Forms.Label
        Dim lblE As System.Windows.Forms.Label
        Dim lblH As System.Windows.Forms.Label
        Dim lblDelta As System.Windows.Forms.Label
        Dim lblC As System.Windows.Forms.Label
        Dim lblA As System.Windows.Forms.Label
        Dim lblB As System.Windows.Forms.Label
        Dim lblS As System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        lblSyougaibutsu = New System.Windows.Forms.Label
        lblD = New System.Windows.Forms.Label
        lblE = New System.Windows.Forms.Label
        lblH = New System.Windows.Forms.Label
        lblDelta = New System.Windows.Forms.Label
        lblC = New System.Windows.Forms.Label
        lblA = New System.Windows.Forms.Label
        lblB = New System.Windows.Forms.Label
        lblS = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSyougaibutsu
        '
        lblSyougaibutsu.AutoSize = True
        lblSyougaibutsu.BackColor = System.Drawing.Color.White
        lblSyougaibutsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSyougaibutsu.Location = New System.Drawing.Point(168, 32)
        lblSyougaibutsu.Name = "lblSyougaibutsu"
        lblSyougaibutsu.Size = New System.Drawing.Size(104, 16)
        lblSyougaibutsu.TabIndex = 42
        lblSyougaibutsu.Text = "▲ ： 障害物"
        '
        'lblD
        '
        lblD.AutoSize = True
        lblD.BackColor = System.Drawing.Color.White
        lblD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblD.Location = New System.Drawing.Point(24, 56)
        lblD.Name = "lblD"
        lblD.Size = New System.Drawing.Size(48, 16)
        lblD.TabIndex = 43
        lblD.Text = "←D場"
        '
        'lblE
        '
        lblE.AutoSize = True
        lblE.BackColor = System.Drawing.Color.White
        lblE.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblE.Location = New System.Drawing.Point(370, 33)
        lblE.Name = "lblE"
        lblE.Size = New System.Drawing.Size(48, 16)
        lblE.TabIndex = 44
        lblE.Text = "E場→"
        '
        'lblH
        '
        lblH.AutoSize = True
        lblH.BackColor = System.Drawing.Color.White
        lblH.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblH.Location = New System.Drawing.Point(416, 110)
        lblH.Name = "lblH"
        lblH.Size = New System.Drawing.Size(16, 16)
        lblH.TabIndex = 45
        lblH.Text = "H"
        '
        'lblDelta
        '
        lblDelta.AutoSize = True
        lblDelta.BackColor = System.Drawing.Color.White
        lblDelta.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDelta.Location = New System.Drawing.Point(141, 199)
        lblDelta.Name = "lblDelta"
        lblDelta.Size = New System.Drawing.Size(24, 16)
        lblDelta.TabIndex = 46
        lblDelta.Text = "δ"
        '
        'lblC
        '
        lblC.AutoSize = True
        lblC.BackColor = System.Drawing.Color.White
        lblC.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblC.Location = New System.Drawing.Point(234, 193)
        lblC.Name = "lblC"
        lblC.Size = New System.Drawing.Size(16, 16)
        lblC.TabIndex = 47
        lblC.Text = "c"
        '
        'lblA
        '
        lblA.AutoSize = True
        lblA.BackColor = System.Drawing.Color.White
        lblA.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblA.Location = New System.Drawing.Point(121, 281)
        lblA.Name = "lblA"
        lblA.Size = New System.Drawing.Size(16, 16)
        lblA.TabIndex = 48
        lblA.Text = "a"
        '
        'lblB
        '
        lblB.AutoSize = True
        lblB.BackColor = System.Drawing.Color.White
        lblB.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB.Location = New System.Drawing.Point(284, 281)
        lblB.Name = "lblB"
        lblB.Size = New System.Drawing.Size(16, 16)
        lblB.TabIndex = 49
        lblB.Text = "b"
        '
        'lblS
        '
        lblS.AutoSize = True
        lblS.BackColor = System.Drawing.Color.White
        lblS.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblS.Location = New System.Drawing.Point(200, 312)
        lblS.Name = "lblS"
        lblS.Size = New System.Drawing.Size(16, 16)
        lblS.TabIndex = 50
        lblS.Text = "S"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(380, 348)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 39
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = Global.TsuriKinsya.My.Resources.Resources.JyuudanZu
        Me.PictureBox1.Location = New System.Drawing.Point(24, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(416, 264)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(463, 344)
        Me.PictureBox2.TabIndex = 41
        Me.PictureBox2.TabStop = False
        '
        'DlgRMainJyoukenzu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 375)
        Me.Controls.Add(lblS)
        Me.Controls.Add(lblB)
        Me.Controls.Add(lblA)
        Me.Controls.Add(lblC)
        Me.Controls.Add(lblDelta)
        Me.Controls.Add(lblH)
        Me.Controls.Add(lblE)
        Me.Controls.Add(lblD)
        Me.Controls.Add(lblSyougaibutsu)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgRMainJyoukenzu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "縦断条件図"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnClose As System.Windows.Forms.Button
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
