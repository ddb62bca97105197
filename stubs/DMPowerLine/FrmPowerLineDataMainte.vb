' 保守プログラム DMPowerLine の FrmPowerLineDataMainte (電力線データメンテナンス画面) の代わり。
' PowerLine.mdb の PowerLineData を一覧に出し、行の追加・修正・削除をして JetOleDb (Jet の代わり) で保存する。
Imports JetOleDb

''' <summary>
''' 電力線データメンテナンス。保存すると DialogResult.Yes で閉じ、
''' 保存せずに閉じると DialogResult.Cancel を返す。
''' </summary>
Public Class FrmPowerLineDataMainte
    Inherits Form

    ''' <summary>
    ''' 本体 (ClsCH.PLCDATA_DIR と POWERLINE_MDBNAME) が読むのと同じファイル。
    ''' </summary>
    Private Const CN_POWERLINE As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:/PLCData/PowerLine.mdb"

    ''' <summary>
    ''' PowerLineData の列。一覧の列と INSERT の値の並びはこの順。
    ''' </summary>
    Private Shared ReadOnly _columns As String() = {"Key", "種別", "サイズ", "弾性係数_SI", "弾性係数_CGS", "線膨張係数", "合計断面積", "直径", "重量", "張力_SI", "張力_CGS"}

    Private ReadOnly _bs As New BindingSource
    Private ReadOnly _dtPowerLine As New DataTable("PowerLineData")

    Private ReadOnly dgvPowerLine As New DataGridView
    Private WithEvents btnAdd As New Button
    Private WithEvents btnDelete As New Button
    Private WithEvents btnSave As New Button
    Private ReadOnly btnClose As New Button

    Public Sub New()
        Me.Text = "電力線データメンテナンス"
        Me.ClientSize = New Size(860, 460)
        Me.StartPosition = FormStartPosition.CenterParent
        btnClose.DialogResult = DialogResult.Cancel
        Me.CancelButton = btnClose

        dgvPowerLine.Name = "dgvPowerLine"
        dgvPowerLine.Dock = DockStyle.Fill
        dgvPowerLine.AllowUserToAddRows = False
        dgvPowerLine.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgvPowerLine.MultiSelect = False
        dgvPowerLine.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        Dim pnl As New FlowLayoutPanel
        pnl.Dock = DockStyle.Bottom
        pnl.Height = 40
        pnl.FlowDirection = FlowDirection.RightToLeft
        SetButton(btnClose, "btnClose", "閉じる")
        SetButton(btnSave, "btnSave", "保存")
        SetButton(btnDelete, "btnDelete", "行削除")
        SetButton(btnAdd, "btnAdd", "行追加")
        pnl.Controls.AddRange(New Control() {btnClose, btnSave, btnDelete, btnAdd})

        ' 後から加えたパネルが先に下へ寄せられ、一覧は残りを埋める
        Me.Controls.Add(dgvPowerLine)
        Me.Controls.Add(pnl)
    End Sub

    Private Shared Sub SetButton(ByVal btn As Button, ByVal name As String, ByVal text As String)
        btn.Name = name
        btn.Text = text
        btn.Width = 90
    End Sub

    ''' <summary>
    ''' PowerLineData を読み込んで一覧に出す。Key は採番されるので編集させない。
    ''' </summary>
    Private Sub FrmPowerLineDataMainte_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim adoCn As New OleDbConnection
        adoCn.ConnectionString = CN_POWERLINE
        Dim adoCmd As OleDbCommand = adoCn.CreateCommand
        Dim adoDp As New OleDbDataAdapter(adoCmd)
        Try
            adoCmd.CommandText = "SELECT [" & String.Join("], [", _columns) & "] FROM PowerLineData ORDER BY [種別], [サイズ]"
            adoDp.Fill(_dtPowerLine)
        Finally
            adoCn.Close()
            adoCn.Dispose()
            adoDp.Dispose()
        End Try

        _bs.DataSource = _dtPowerLine
        dgvPowerLine.DataSource = _bs
        dgvPowerLine.Columns("Key").ReadOnly = True
        dgvPowerLine.Columns("Key").DefaultCellStyle.BackColor = Color.Silver
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        _dtPowerLine.Rows.Add()
        _bs.Position = _bs.Count - 1
        dgvPowerLine.CurrentCell = dgvPowerLine.CurrentRow.Cells("種別")
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        If _bs.Current IsNot Nothing Then
            _bs.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' 一覧の内容で PowerLineData を置き換える (1 つのトランザクションで全行を削除して入れ直す)。
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        dgvPowerLine.EndEdit()
        _bs.EndEdit()

        Dim sql As String = "INSERT INTO PowerLineData ([" & String.Join("], [", _columns) & "]) VALUES (" & String.Join(", ", Enumerable.Repeat("?", _columns.Length)) & ")"
        Dim adoCn As New OleDbConnection
        adoCn.ConnectionString = CN_POWERLINE
        Try
            adoCn.Open()
            Using tr As OleDbTransaction = adoCn.BeginTransaction()
                Execute(adoCn, tr, "DELETE FROM PowerLineData")
                For Each dr As DataRow In _dtPowerLine.Rows
                    If dr.RowState <> DataRowState.Deleted Then
                        ' 新しい行の Key は DBNull のまま入れ、データベースに採番させる
                        Execute(adoCn, tr, sql, dr.ItemArray)
                    End If
                Next
                tr.Commit()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            adoCn.Close()
            adoCn.Dispose()
        End Try

        Me.DialogResult = DialogResult.Yes
    End Sub

    Private Shared Sub Execute(ByVal adoCn As OleDbConnection, ByVal tr As OleDbTransaction, ByVal sql As String, ByVal ParamArray values As Object())
        Using adoCmd As OleDbCommand = adoCn.CreateCommand
            adoCmd.Transaction = tr
            adoCmd.CommandText = sql
            For Each value As Object In values
                adoCmd.Parameters.AddWithValue("?", value)
            Next
            adoCmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
