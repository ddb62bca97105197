'************************************************************************************
' Gslsn08.Win.Forms.ComboBox_Cust の代替 (共通ライブラリの拡張コンボボックス)
' 呼び出し元が使うメンバーのみ: 項目名 (Name2)、メモ、追加の値メンバー、タブオーダー。
'************************************************************************************
Namespace Gslsn08.Win.Forms

    ''' <summary>
    ''' 拡張コンボボックス
    ''' </summary>
    Public Class ComboBox_Cust
        Inherits System.Windows.Forms.ComboBox

        ''' <summary>
        ''' 項目名 (メッセージに表示する名前)
        ''' </summary>
        Public Property Name2 As String

        ''' <summary>
        ''' メモ
        ''' </summary>
        Public Property Memo As String

        ''' <summary>
        ''' 値メンバー 2～5
        ''' </summary>
        Public Property ValueMember2 As String
        Public Property ValueMember3 As String
        Public Property ValueMember4 As String
        Public Property ValueMember5 As String

        ''' <summary>
        ''' タブオーダー (親コンテナからの TabIndex をつないだ文字列。文字列として並べ替えられる)
        ''' </summary>
        Public ReadOnly Property TabOrder As String
            Get
                Return Gslsn08.Sys.FormControl.TabOrderText(Me)
            End Get
        End Property

        Public Sub New()
            MyBase.New()
        End Sub

    End Class

End Namespace
