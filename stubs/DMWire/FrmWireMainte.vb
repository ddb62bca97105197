' 保守プログラム DMWire の FrmWireMainte (ワイヤ・ロープデータメンテナンス画面) の代わり。
' Wire.mdb の WireData を一覧に出し、行の追加・修正・削除をして JetOleDb (Jet の代わり) で保存する。
Imports JetOleDb

''' <summary>
''' ワイヤ・ロープデータメンテナンス。保存すると DialogResult.Yes で閉じ、
''' 保存せずに閉じると DialogResult.Cancel を返す。
''' </summary>
Public Class FrmWireMainte
    Inherits Form

    ''' <summary>
    ''' 本体 (ClsCH.PLCDATA_DIR と WIRE_MDBNAME) が読むのと同じファイル。
    ''' </summary>
    Private Const CN_WIRE As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:/PLCData/Wire.mdb"

    ''' <summary>
    ''' WireData の列。一覧の列と INSERT の値の並びはこの順。
    ''' </summary>
    Private Shared ReadOnly _columns As String() = {"Key", "No", "種別", "線種", "径", "上層素線径", "計算断面積", "切断荷重_SI", "切断荷重_CGS", "単位重量"}

    Private ReadOnly _bs As New BindingSource
    Private ReadOnly _dtWire As New DataTable("WireData")

    Private ReadOnly dgvWire As New DataGridView
    Private WithEvents btnAdd As New Button
    Private WithEvents btnDelete As New Button
    Private WithEvents btnSave As New Button
    Private ReadOnly btnClose As New Button

    Public Sub New()
        Me.Text = "ワイヤ・ロープデータメンテナンス"
        Me.ClientSize = New Size(860, 460)
        Me.StartPosition = FormStartPosition.CenterParent
        btnClose.DialogResult = DialogResult.Cancel
        Me.CancelButton = btnClose

        dgvWire.Name = "dgvWire"
        dgvWire.Dock = DockStyle.Fill
        dgvWire.AllowUserToAddRows = False
        dgvWire.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgvWire.MultiSelect = False
        dgvWire.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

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
        Me.Controls.Add(dgvWire)
        Me.Controls.Add(pnl)
    End Sub

    Private Shared Sub SetButton(ByVal btn As Button, ByVal name As String, ByVal text As String)
        btn.Name = name
        btn.Text = text
        btn.Width = 90
    End Sub

    ''' <summary>
    ''' WireData を読み込んで一覧に出す。Key は採番されるので編集させない。
    ''' </summary>
    Private Sub FrmWireMainte_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim adoCn As New OleDbConnection
        adoCn.ConnectionString = CN_WIRE
        Dim adoCmd As OleDbCommand = adoCn.CreateCommand
        Dim adoDp As New OleDbDataAdapter(adoCmd)
        Try
            adoCmd.CommandText = "SELECT [" & String.Join("], [", _columns) & "] FROM WireData ORDER BY [No]"
            adoDp.Fill(_dtWire)
        Finally
            adoCn.Close()
            adoCn.Dispose()
            adoDp.Dispose()
        End Try

        _bs.DataSource = _dtWire
        dgvWire.DataSource = _bs
        dgvWire.Columns("Key").ReadOnly = True
        dgvWire.Columns("Key").DefaultCellStyle.BackColor = Color.Silver
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        _dtWire.Rows.Add()
        _bs.Position = _bs.Count - 1
        dgvWire.CurrentCell = dgvWire.CurrentRow.Cells("No")
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        If _bs.Current IsNot Nothing Then
            _bs.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' 一覧の内容で WireData を置き換える (1 つのトランザクションで全行を削除して入れ直す)。
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        dgvWire.EndEdit()
        _bs.EndEdit()

        Dim sql As String = "INSERT INTO WireData ([" & String.Join("], [", _columns) & "]) VALUES (" & String.Join(", ", Enumerable.Repeat("?", _columns.Length)) & ")"
        Dim adoCn As New OleDbConnection
        adoCn.ConnectionString = CN_WIRE
        Try
            adoCn.Open()
            Using tr As OleDbTransaction = adoCn.BeginTransaction()
                Execute(adoCn, tr, "DELETE FROM WireData")
                For Each dr As DataRow In _dtWire.Rows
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
