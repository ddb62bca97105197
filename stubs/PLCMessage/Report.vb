'************************************************************************************
' PLCMessage.Report の代替 (メッセージ表示ライブラリの帳票メッセージ)
' 呼び出し元 (TsuriKinsya の FrmReport) が使うメンバーのみ。
'************************************************************************************

''' <summary>
''' 帳票メッセージ
''' </summary>
Public NotInheritable Class Report

    Private Sub New()
    End Sub

    ''' <summary>
    ''' PDFファイルの保存失敗
    ''' </summary>
    Public Shared Function MSG_SaveMiss() As DialogResult
        Return MessageBox.Show("PDFファイルを保存できませんでした。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' PDFファイルの保存完了
    ''' </summary>
    ''' <param name="fileName">保存したファイル名</param>
    Public Shared Function MSG_SaveComplete(ByVal fileName As String) As DialogResult
        Return MessageBox.Show(String.Format("PDFファイルを保存しました。" & Environment.NewLine & "{0}", fileName), "保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

End Class
