'************************************************************************************
' Gslsn08.Win.Forms.TextBox_Cust の代替 (共通ライブラリの拡張テキストボックス)
' 呼び出し元が使うメンバーのみ: 項目名 (Name2)、メモ、文字列リスト、入力規制、タブオーダー。
'************************************************************************************
Namespace Gslsn08.Win.Forms

    ''' <summary>
    ''' 拡張テキストボックス
    ''' </summary>
    Public Class TextBox_Cust
        Inherits System.Windows.Forms.TextBox

        ''' <summary>
        ''' 入力規制の種類
        ''' </summary>
        Public Enum Inputregulation_Type
            ''' <summary>半角の数字・小数点・マイナス</summary>
            Numeric
            ''' <summary>半角の数字・小数点・マイナス (Numeric と同じ。呼び出し元は小数の値を入力させる)</summary>
            Int
            ''' <summary>文字の種類は規制せず、文字数 (MaxLength) だけを規制する</summary>
            CharCount_Function
            ''' <summary>半角文字のみ</summary>
            Half
            ''' <summary>半角の数字のみ</summary>
            Only_HalfSizeNumber
        End Enum

        ''' <summary>
        ''' 項目名 (メッセージに表示する名前)
        ''' </summary>
        Public Property Name2 As String

        ''' <summary>
        ''' メモ
        ''' </summary>
        Public Property Memo As String

        ''' <summary>
        ''' 文字列リスト
        ''' </summary>
        Public Property StringList As String()

        ''' <summary>
        ''' 入力規制
        ''' </summary>
        Public Property InputValueRegulation As Inputregulation_Type = Inputregulation_Type.CharCount_Function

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

        ''' <summary>
        ''' 入力規制に合わない文字を入力させない (制御文字は通す)
        ''' </summary>
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim c As Char = e.KeyChar
            Dim digit As Boolean = (c >= "0"c AndAlso c <= "9"c)
            Dim ok As Boolean = True
            If Not Char.IsControl(c) Then
                Select Case InputValueRegulation
                    Case Inputregulation_Type.Numeric, Inputregulation_Type.Int
                        ok = digit OrElse c = "."c OrElse c = "-"c
                    Case Inputregulation_Type.Only_HalfSizeNumber
                        ok = digit
                    Case Inputregulation_Type.Half
                        '半角英数記号と半角カナ
                        ok = AscW(c) < &H80 OrElse (AscW(c) >= &HFF61 AndAlso AscW(c) <= &HFF9F)
                End Select
            End If
            If Not ok Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

    End Class

End Namespace
