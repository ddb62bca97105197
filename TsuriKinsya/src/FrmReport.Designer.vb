<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReport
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
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Viewer = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.SuspendLayout()
        '
        'Viewer
        '
        Me.Viewer.BackColor = System.Drawing.SystemColors.Control
        Me.Viewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Viewer.Document = New DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Me.Viewer.Location = New System.Drawing.Point(0, 0)
        Me.Viewer.Name = "Viewer"
        Me.Viewer.ReportViewer.CurrentPage = 0
        Me.Viewer.ReportViewer.MultiplePageCols = 3
        Me.Viewer.ReportViewer.MultiplePageRows = 2
        Me.Viewer.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.MultiplePage
        Me.Viewer.Size = New System.Drawing.Size(654, 387)
        Me.Viewer.TabIndex = 0
        Me.Viewer.TableOfContents.Text = "Table Of Contents"
        Me.Viewer.TableOfContents.Width = 200
        Me.Viewer.TabTitleLength = 35
        Me.Viewer.Toolbar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'FrmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 387)
        Me.Controls.Add(Me.Viewer)
        Me.Name = "FrmReport"
        Me.Text = "FrmReport"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Viewer As DataDynamics.ActiveReports.Viewer.Viewer

End Class
