<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgWait
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            '破棄後は帳票から参照させない
            If _IstDialogWait Is Me Then _IstDialogWait = Nothing
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFreeText = New System.Windows.Forms.Label
        Me.prbJyoutai = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'lblFreeText
        '
        Me.lblFreeText.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeText.Location = New System.Drawing.Point(12, 12)
        Me.lblFreeText.Name = "lblFreeText"
        Me.lblFreeText.Size = New System.Drawing.Size(336, 24)
        Me.lblFreeText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prbJyoutai
        '
        Me.prbJyoutai.Location = New System.Drawing.Point(12, 44)
        Me.prbJyoutai.Name = "prbJyoutai"
        Me.prbJyoutai.Size = New System.Drawing.Size(336, 20)
        '
        'dlgWait
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 76)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblFreeText)
        Me.Controls.Add(Me.prbJyoutai)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgWait"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "帳票の生成中"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents lblFreeText As System.Windows.Forms.Label
    Private WithEvents prbJyoutai As System.Windows.Forms.ProgressBar
End Class
