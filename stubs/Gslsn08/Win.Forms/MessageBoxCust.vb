'************************************************************************************
' Gslsn08.Win.Forms.MessageBoxCust の代替 (共通ライブラリのメッセージボックス)
' 呼び出し元が使うメンバーのみ: Show (1 引数と 4 引数)。
'************************************************************************************
Namespace Gslsn08.Win.Forms

    ''' <summary>
    ''' メッセージボックス
    ''' </summary>
    Public NotInheritable Class MessageBoxCust

        Private Sub New()
        End Sub

        ''' <summary>
        ''' メッセージを表示する
        ''' </summary>
        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        ''' <summary>
        ''' メッセージを表示する
        ''' </summary>
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

    End Class

End Namespace
