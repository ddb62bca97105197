' 保守プログラム DMEnsenSekou の FrmEnsenTop (延線施工データメンテナンス画面) の代わり。
' EnsenSekou.mdb の Master (線路) と、選んだ線路の EnsenSekou (径間) を一覧に出し、
' 行の追加・修正・削除をして JetOleDb (Jet の代わり) で保存する。
Imports JetOleDb

''' <summary>
''' 延線施工データメンテナンス。保存すると DialogResult.Yes で閉じ、
''' 保存せずに閉じると DialogResult.Cancel を返す。
''' </summary>
Public Class FrmEnsenTop
    Inherits Form

    ''' <summary>
    ''' 本体 (ClsCH.PLCDATA_DIR と ENSEN_MDBNAME) が読むのと同じファイル。
    ''' </summary>
    Private Const CN_ENSEN As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:/PLCData/EnsenSekou.mdb"

    ''' <summary>
    ''' 各表の列。一覧の列と INSERT の値の並びはこの順。
    ''' </summary>
    Private Shared ReadOnly _masterColumns As String() = {"LineName", "ControlCode"}
    Private Shared ReadOnly _ensenColumns As String() = {"ControlCode", "No", "TettouNo", "L1", "L2", "L3", "Shita1", "Shita2", "NoToNo", "H", "S", "a", "b"}

    ''' <summary>
    ''' 線路と径間を ControlCode で結ぶ。線路の削除と ControlCode の変更は径間にも及ぶ。
    ''' </summary>
    Private ReadOnly _ds As New DataSet("EnsenSekou")
    Private ReadOnly _bsMaster As New BindingSource
    Private ReadOnly _bsEnsen As New BindingSource

    Private ReadOnly dgvMaster As New DataGridView
    Private ReadOnly dgvEnsen As New DataGridView
    Private WithEvents btnLineAdd As New Button
    Private WithEvents btnLineDelete As New Button
    Private WithEvents btnSpanAdd As New Button
    Private WithEvents btnSpanDelete As New Button
    Private WithEvents btnSave As New Button
    Private ReadOnly btnClose As New Button

    Public Sub New()
        Me.Text = "延線施工データメンテナンス"
        Me.ClientSize = New Size(900, 560)
        Me.StartPosition = FormStartPosition.CenterParent
        btnClose.DialogResult = DialogResult.Cancel
        Me.CancelButton = btnClose

        SetGrid(dgvMaster, "dgvMaster")
        dgvMaster.Dock = DockStyle.Top
        dgvMaster.Height = 160
        SetGrid(dgvEnsen, "dgvEnsen")
        dgvEnsen.Dock = DockStyle.Fill

        Dim pnl As New FlowLayoutPanel
        pnl.Dock = DockStyle.Bottom
        pnl.Height = 40
        pnl.FlowDirection = FlowDirection.RightToLeft
        SetButton(btnClose, "btnClose", "閉じる")
        SetButton(btnSave, "btnSave", "保存")
        SetButton(btnSpanDelete, "btnSpanDelete", "径間削除")
        SetButton(btnSpanAdd, "btnSpanAdd", "径間追加")
        SetButton(btnLineDelete, "btnLineDelete", "線路削除")
        SetButton(btnLineAdd, "btnLineAdd", "線路追加")
        pnl.Controls.AddRange(New Control() {btnClose, btnSave, btnSpanDelete, btnSpanAdd, btnLineDelete, btnLineAdd})

        ' 後から加えたものから順に上下へ寄せられ、径間の一覧が残りを埋める
        Me.Controls.Add(dgvEnsen)
        Me.Controls.Add(dgvMaster)
        Me.Controls.Add(pnl)
    End Sub

    Private Shared Sub SetGrid(ByVal dgv As DataGridView, ByVal name As String)
        dgv.Name = name
        dgv.AllowUserToAddRows = False
        dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgv.MultiSelect = False
        dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
    End Sub

    Private Shared Sub SetButton(ByVal btn As Button, ByVal name As String, ByVal text As String)
        btn.Name = name
        btn.Text = text
        btn.Width = 90
    End Sub

    ''' <summary>
    ''' 2 つの表を読み込み、線路の一覧で選んだ線路の径間だけを下の一覧に出す。
    ''' </summary>
    Private Sub FrmEnsenTop_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim adoCn As New OleDbConnection
        adoCn.ConnectionString = CN_ENSEN
        Dim adoCmd As OleDbCommand = adoCn.CreateCommand
        Dim adoDp As New OleDbDataAdapter(adoCmd)
        Try
            adoCmd.CommandText = "SELECT [" & String.Join("], [", _masterColumns) & "] FROM Master"
            adoDp.Fill(_ds.Tables.Add("Master"))
            adoCmd.CommandText = "SELECT [" & String.Join("], [", _ensenColumns) & "] FROM EnsenSekou ORDER BY [ControlCode], [No]"
            adoDp.Fill(_ds.Tables.Add("EnsenSekou"))
        Finally
            adoCn.Close()
            adoCn.Dispose()
            adoDp.Dispose()
        End Try

        _ds.Relations.Add("MasterEnsen", _ds.Tables("Master").Columns("ControlCode"), _ds.Tables("EnsenSekou").Columns("ControlCode"))

        _bsMaster.DataSource = _ds
        _bsMaster.DataMember = "Master"
        _bsEnsen.DataSource = _bsMaster
        _bsEnsen.DataMember = "MasterEnsen"
        dgvMaster.DataSource = _bsMaster
        dgvEnsen.DataSource = _bsEnsen
        dgvEnsen.Columns("ControlCode").Visible = False
    End Sub

    ''' <summary>
    ''' 新しい線路には今ある管理コードの最大 + 1 を 4 桁で付ける。
    ''' </summary>
    Private Sub btnLineAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLineAdd.Click
        Dim maxCode As Integer = 0
        For Each dr As DataRow In _ds.Tables("Master").Rows
            Dim code As Integer
            If dr.RowState <> DataRowState.Deleted AndAlso Integer.TryParse(dr("ControlCode").ToString, code) Then
                maxCode = Math.Max(maxCode, code)
            End If
        Next
        _ds.Tables("Master").Rows.Add("新しい線路", (maxCode + 1).ToString("0000"))
        _bsMaster.Position = _bsMaster.Count - 1
    End Sub

    Private Sub btnLineDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLineDelete.Click
        If _bsMaster.Current IsNot Nothing Then
            _bsMaster.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' 選んだ線路の末尾に径間を 1 行加える。No は続き番号。
    ''' </summary>
    Private Sub btnSpanAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSpanAdd.Click
        If _bsMaster.Current Is Nothing Then
            Exit Sub
        End If
        _bsMaster.EndEdit()
        Dim dr As DataRow = _ds.Tables("EnsenSekou").NewRow()
        dr("ControlCode") = CType(_bsMaster.Current, DataRowView)("ControlCode")
        dr("No") = _bsEnsen.Count + 1
        _ds.Tables("EnsenSekou").Rows.Add(dr)
        _bsEnsen.Position = _bsEnsen.Count - 1
    End Sub

    Private Sub btnSpanDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSpanDelete.Click
        If _bsEnsen.Current IsNot Nothing Then
            _bsEnsen.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' 一覧の内容で Master と EnsenSekou を置き換える (1 つのトランザクションで全行を削除して入れ直す)。
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        dgvMaster.EndEdit()
        dgvEnsen.EndEdit()
        _bsMaster.EndEdit()
        _bsEnsen.EndEdit()

        Dim adoCn As New OleDbConnection
        adoCn.ConnectionString = CN_ENSEN
        Try
            adoCn.Open()
            Using tr As OleDbTransaction = adoCn.BeginTransaction()
                Execute(adoCn, tr, "DELETE FROM EnsenSekou")
                Execute(adoCn, tr, "DELETE FROM Master")
                InsertRows(adoCn, tr, _ds.Tables("Master"), _masterColumns)
                InsertRows(adoCn, tr, _ds.Tables("EnsenSekou"), _ensenColumns)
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

    Private Shared Sub InsertRows(ByVal adoCn As OleDbConnection, ByVal tr As OleDbTransaction, ByVal dt As DataTable, ByVal columns As String())
        Dim sql As String = "INSERT INTO " & dt.TableName & " ([" & String.Join("], [", columns) & "]) VALUES (" & String.Join(", ", Enumerable.Repeat("?", columns.Length)) & ")"
        For Each dr As DataRow In dt.Rows
            If dr.RowState <> DataRowState.Deleted Then
                Execute(adoCn, tr, sql, dr.ItemArray)
            End If
        Next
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
