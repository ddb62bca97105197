'************************************************************************************
' Gslsn08.Win.Forms.MessageBoxError の代替 (共通ライブラリのエラーメッセージボックス)
' 呼び出し元が使うメンバーのみ: Show (未処理例外の 2 形と例外の 1 形)、DialogResultMsg。
'************************************************************************************
Imports Microsoft.VisualBasic.ApplicationServices

Namespace Gslsn08.Win.Forms

    ''' <summary>
    ''' エラーメッセージボックス
    ''' </summary>
    Public NotInheritable Class MessageBoxError

        ''' <summary>
        ''' 利用者の選択
        ''' </summary>
        Public Enum DialogResultMsg
            ''' <summary>アプリケーション全体を終了する</summary>
            終了
            ''' <summary>この画面だけを閉じる (アプリケーションは続ける)</summary>
            閉じる
        End Enum

        Private Sub New()
        End Sub

        ''' <summary>
        ''' 未処理例外のメッセージを表示する。終了するかどうかを e.ExitApplication に入れる
        ''' </summary>
        ''' <param name="title">タイトル</param>
        ''' <param name="text">メッセージ</param>
        ''' <param name="e">未処理例外の情報</param>
        ''' <param name="exitOnly">True: 選択させずに終了する (起動に必要なファイルがない等)</param>
        Public Shared Function Show(ByVal title As String, ByVal text As String, ByVal e As UnhandledExceptionEventArgs, Optional ByVal exitOnly As Boolean = False) As DialogResultMsg
            Dim result As DialogResultMsg = DialogResultMsg.終了
            If exitOnly Then
                MessageBox.Show(MessageText(text, e.Exception), title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                result = Show(title, text, e.Exception)
            End If
            e.ExitApplication = (result = DialogResultMsg.終了)
            Return result
        End Function

        ''' <summary>
        ''' 例外のメッセージを表示し、アプリケーションを終了するか画面だけを閉じるかを選ばせる
        ''' </summary>
        ''' <param name="title">タイトル</param>
        ''' <param name="text">メッセージ</param>
        ''' <param name="ex">例外</param>
        ''' <returns>はい: 終了　いいえ: 閉じる</returns>
        Public Shared Function Show(ByVal title As String, ByVal text As String, ByVal ex As Exception) As DialogResultMsg
            Dim msg As String = MessageText(text, ex) & Environment.NewLine & Environment.NewLine &
                "アプリケーションを終了しますか？" & Environment.NewLine &
                "(はい: アプリケーションを終了　いいえ: この画面だけを閉じる)"
            If MessageBox.Show(msg, title, MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then
                Return DialogResultMsg.終了
            End If
            Return DialogResultMsg.閉じる
        End Function

        ''' <summary>
        ''' メッセージと例外の内容をつなぐ
        ''' </summary>
        Private Shared Function MessageText(ByVal text As String, ByVal ex As Exception) As String
            If String.IsNullOrEmpty(text) Then
                Return ex.GetType.Name & ": " & ex.Message
            End If
            Return text & Environment.NewLine & Environment.NewLine & ex.GetType.Name & ": " & ex.Message
        End Function

    End Class

End Namespace
