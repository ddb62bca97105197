'************************************************************************************
' Gslsn08.Win.Forms.DataGridView_Cust の代替 (共通ライブラリの拡張データグリッド)
' 呼び出し元が使うメンバーのみ: Enter キーで次のセルへ、左右キーを上下移動に、
' Tab・Enter で読み取り専用セルを飛ばす。
'************************************************************************************
Namespace Gslsn08.Win.Forms

    ''' <summary>
    ''' 拡張データグリッド
    ''' </summary>
    Public Class DataGridView_Cust
        Inherits System.Windows.Forms.DataGridView

        ''' <summary>
        ''' Enter キーの動作
        ''' </summary>
        Public Enum EnterMode_Type
            ''' <summary>標準 (下の行へ)</summary>
            Normal
            ''' <summary>常に次のセルへ移る (Tab と同じ)</summary>
            AlwaysEnterFunction
        End Enum

        ''' <summary>
        ''' 左右キーの動作
        ''' </summary>
        Public Enum RightLeftMode_Type
            ''' <summary>標準 (左右のセルへ)</summary>
            Normal
            ''' <summary>右キーで下の行、左キーで上の行へ移る</summary>
            UpDown_Function
        End Enum

        ''' <summary>
        ''' Enter キーの動作
        ''' </summary>
        Public Property EnterFocus As EnterMode_Type = EnterMode_Type.Normal

        ''' <summary>
        ''' 左右キーの動作
        ''' </summary>
        Public Property RightLeftFocus As RightLeftMode_Type = RightLeftMode_Type.Normal

        ''' <summary>
        ''' True: Tab・Enter での移動は読み取り専用でないセルにだけ止まる
        ''' </summary>
        Public Property TabStopNotReadOnly As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' 編集中のキー
        ''' </summary>
        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If MoveByKey(keyData) Then
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>
        ''' グリッド上のキー
        ''' </summary>
        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            If MoveByKey(e.KeyData) Then
                Return True
            End If
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        ''' <summary>
        ''' 設定に応じてセルを移動する
        ''' </summary>
        ''' <returns>処理した場合は True</returns>
        Private Function MoveByKey(ByVal keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Enter, Keys.Enter Or Keys.Shift
                    If EnterFocus = EnterMode_Type.AlwaysEnterFunction Then
                        Return MoveToCell(keyData = Keys.Enter)
                    End If
                Case Keys.Tab, Keys.Tab Or Keys.Shift
                    If TabStopNotReadOnly Then
                        Return MoveToCell(keyData = Keys.Tab)
                    End If
                Case Keys.Right, Keys.Left
                    If RightLeftFocus = RightLeftMode_Type.UpDown_Function AndAlso Me.CurrentCell IsNot Nothing Then
                        Dim row As Integer = Me.CurrentCell.RowIndex + If(keyData = Keys.Right, 1, -1)
                        If row >= 0 AndAlso row < Me.RowCount Then
                            SetCurrent(Me.Rows(row).Cells(Me.CurrentCell.ColumnIndex))
                        End If
                        Return True
                    End If
            End Select
            Return False
        End Function

        ''' <summary>
        ''' 次 (前) のセルへ移る。最後 (最初) のセルからは次 (前) のコントロールへ移る
        ''' </summary>
        Private Function MoveToCell(ByVal forward As Boolean) As Boolean
            If Me.CurrentCell Is Nothing Then
                Return False
            End If
            Dim cols As New List(Of DataGridViewColumn)
            For Each col As DataGridViewColumn In Me.Columns
                If col.Visible Then
                    cols.Add(col)
                End If
            Next
            cols.Sort(Function(a, b) a.DisplayIndex.CompareTo(b.DisplayIndex))
            Dim count As Integer = cols.Count * Me.RowCount
            Dim pos As Integer = Me.CurrentCell.RowIndex * cols.Count + cols.IndexOf(Me.Columns(Me.CurrentCell.ColumnIndex))
            Do
                pos += If(forward, 1, -1)
                If pos < 0 OrElse pos >= count Then
                    Dim frm As Form = Me.FindForm
                    If frm IsNot Nothing Then
                        frm.SelectNextControl(Me, forward, True, True, True)
                    End If
                    Return True
                End If
                Dim cell As DataGridViewCell = Me.Rows(pos \ cols.Count).Cells(cols(pos Mod cols.Count).Index)
                If cell.Visible AndAlso Not (TabStopNotReadOnly AndAlso cell.ReadOnly) Then
                    SetCurrent(cell)
                    Return True
                End If
            Loop
        End Function

        ''' <summary>
        ''' カレントセルを移す (入力値の検証で移動が取り消された場合はそのまま)
        ''' </summary>
        Private Sub SetCurrent(ByVal cell As DataGridViewCell)
            Try
                Me.CurrentCell = cell
            Catch ex As InvalidOperationException
            End Try
        End Sub

    End Class

End Namespace
