'************************************************************************************
' Gslsn08.Win.Forms.ListBox_Cust の代替 (共通ライブラリの拡張リストボックス)
' 呼び出し元は ListBox の機能だけを使う。
'************************************************************************************
Namespace Gslsn08.Win.Forms

    ''' <summary>
    ''' 拡張リストボックス
    ''' </summary>
    Public Class ListBox_Cust
        Inherits System.Windows.Forms.ListBox

        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
