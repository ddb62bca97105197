''' <summary>
''' メニューの編集の各修飾をサブルーチンで処理するクラス
''' </summary>
Public Class ClsMsp
    ''' <summary>
    ''' The private constructor stops the class from being instantiated outside; every member is
    ''' Shared and called through the class name.
    ''' </summary>
    Private Sub New()
    End Sub
    ''' <summary>
    ''' バージョン情報
    ''' </summary>
    Public Shared Sub VersionInformation()
        ' A new dialog is built on each call, so no state carries over between showings.
        Dim frm As AbxVerInf = New AbxVerInf
        Try
            ' Any exception raised while showing the dialog is caught and discarded, so the caller
            ' cannot tell whether it appeared. Finally still disposes the form.
            frm.ShowDialog()
        Catch ex As Exception
        Finally
            'recさせる(Garbege Collection)
            frm.Dispose()
        End Try
    End Sub

    '切り取り・コピー・貼り付け等
    Public Shared Sub Paste(ByVal frm As Form)
        ' TypeOf is False when ActiveControl is Nothing or any non-TextBox control, and in those
        ' cases the call does nothing. Copy and Cut use the same guard.
        If TypeOf frm.ActiveControl Is TextBox Then
            CType(frm.ActiveControl, TextBox).Paste()
        End If
    End Sub

    Public Shared Sub Copy(ByVal frm As Form)
        If TypeOf frm.ActiveControl Is TextBox Then
            CType(frm.ActiveControl, TextBox).Copy()
        End If

    End Sub

    Public Shared Sub Cut(ByVal frm As Form)
        If TypeOf frm.ActiveControl Is TextBox Then
            CType(frm.ActiveControl, TextBox).Cut()
        End If
    End Sub

#Region "データベースメンテ"
    '指定データベース名をロックに登録後、DataEntry開始
    ''' <summary>指定データベース名をロックに登録後、DataEntry開始 </summary>
    Public Shared Function KinsenDataMainte(ByVal frm As Form) As DialogResult
        Try
            ' If ShowDialog throws, the exception goes on to the caller. The passed-in form is
            ' always disposed, so callers must not reuse it.
            Return frm.ShowDialog
        Finally
            'recさせる(Garbege Collection)
            frm.Dispose()
        End Try
    End Function
    '指定データベース名をロックに登録後、DataEntry開始
    ''' <summary>指定データベース名をロックに登録後、DataEntry開始 </summary>
    Public Shared Function EnsenDataMainte(ByVal frm As Form) As DialogResult
        ' The DialogResult is taken before the Finally block disposes the form, so the returned
        ' value is unaffected by the disposal.
        Try
            Return frm.ShowDialog
        Finally
            'recさせる(Garbege Collection)
            frm.Dispose()
        End Try
    End Function
    '指定データベース名をロックに登録後、DataEntry開始
    ''' <summary>指定データベース名をロックに登録後、DataEntry開始 </summary>
    Public Shared Function PowerLineDataMainte(ByVal frm As Form) As DialogResult
        Dim InTitle As String = "バックアップファイルが存在しない為復元できませんでした。"
        Dim OutTitle As String = "復元失敗"
        ' When ClsDB.MdbExistent returns False, the form is disposed without ever being shown and
        ' the caller gets DialogResult.No. InTitle and OutTitle are handed to that method and used
        ' only there.
        If Not ClsDB.MdbExistent("C:/PLCData/", "PowerLine.mdb", InTitle, OutTitle) Then
            frm.Dispose() '画面を閉じる
            Return DialogResult.No
        End If
        Try
            Return frm.ShowDialog
        Finally
            'recさせる(Garbege Collection)
            frm.Dispose()
        End Try
    End Function
    '指定データベース名をロックに登録後、DataEntry開始
    ''' <summary>指定データベース名をロックに登録後、DataEntry開始 </summary>
    Public Shared Function WireRopeDataMainte(ByVal frm As Form) As DialogResult
        Dim InTitle As String = "バックアップファイルが存在しない為復元できませんでした。"
        Dim OutTitle As String = "復元失敗"
        ' Same check as PowerLineDataMainte, but for Wire.mdb. On failure the form is disposed
        ' unshown and DialogResult.No is returned.
        If Not ClsDB.MdbExistent("C:/PLCData/", "Wire.mdb", InTitle, OutTitle) Then
            frm.Dispose() '画面を閉じる
            Return DialogResult.No
        End If
        Try
            Return frm.ShowDialog
        Finally
            'recさせる(Garbege Collection)
            frm.Dispose()
        End Try
    End Function
#End Region

End Class
