'************************************************************************************
' Gslsn08.Sys.Check の代替 (共通ライブラリの入力チェック)
' 呼び出し元が使うメンバーのみ: 範囲チェック (TextBox 版と文字列版)、全角数字の半角化。
'************************************************************************************
Namespace Gslsn08.Sys

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    Public NotInheritable Class Check

        Private Sub New()
        End Sub

        ''' <summary>
        ''' テキストボックスの値の範囲チェック。範囲外または数値でない場合はメッセージを出し、
        ''' テキストボックスを空にする (呼び出し側は空でない値を数値として読む)
        ''' </summary>
        ''' <param name="textbox">対象のテキストボックス</param>
        ''' <param name="minValue">最小値</param>
        ''' <param name="maxValue">最大値</param>
        ''' <param name="emptyIsError">True: 空欄もエラーにする　False: 空欄はチェックしない</param>
        ''' <param name="showMessage">True: エラー時にメッセージを表示する</param>
        ''' <returns>範囲内 (または許される空欄) なら True</returns>
        Public Shared Function CheckValueScope(ByVal textbox As TextBox, ByVal minValue As String, ByVal maxValue As String, ByVal emptyIsError As Boolean, ByVal showMessage As Boolean) As Boolean
            If CheckValueScope(textbox.Text, minValue, maxValue, emptyIsError) Then
                Return True
            End If
            If showMessage Then
                Dim title As String = "入力エラー"
                If TypeOf textbox Is Gslsn08.Win.Forms.TextBox_Cust AndAlso Not String.IsNullOrEmpty(CType(textbox, Gslsn08.Win.Forms.TextBox_Cust).Name2) Then
                    title = CType(textbox, Gslsn08.Win.Forms.TextBox_Cust).Name2
                End If
                MessageBox.Show(String.Format("{0} ～ {1} の範囲の数値を入力してください。", minValue, maxValue), title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            textbox.Text = ""
            Return False
        End Function

        ''' <summary>
        ''' 文字列の値の範囲チェック
        ''' </summary>
        ''' <param name="value">チェックする値 (半角)</param>
        ''' <param name="minValue">最小値</param>
        ''' <param name="maxValue">最大値</param>
        ''' <param name="emptyIsError">True: 空欄もエラーにする　False: 空欄は範囲内とみなす</param>
        ''' <returns>最小値以上かつ最大値以下なら True</returns>
        Public Shared Function CheckValueScope(ByVal value As String, ByVal minValue As String, ByVal maxValue As String, ByVal emptyIsError As Boolean) As Boolean
            If String.IsNullOrEmpty(value) Then
                Return Not emptyIsError
            End If
            Dim num As Decimal
            If Not Decimal.TryParse(value, num) Then
                Return False
            End If
            Return Decimal.Parse(minValue) <= num AndAlso num <= Decimal.Parse(maxValue)
        End Function

        ''' <summary>
        ''' 全角の数字・符号・小数点を半角に変換する
        ''' </summary>
        ''' <param name="value">変換する文字列</param>
        ''' <returns>例: "－１２．５" → "-12.5"</returns>
        Public Shared Function NumHalfConvert(ByVal value As String) As String
            If String.IsNullOrEmpty(value) Then
                Return value
            End If
            Dim chars As Char() = value.ToCharArray
            For i As Integer = 0 To chars.Length - 1
                Select Case chars(i)
                    Case "０"c To "９"c, "＋"c, "－"c, "．"c, "，"c
                        '全角英数記号は半角より &HFEE0 大きい
                        chars(i) = ChrW(AscW(chars(i)) - &HFEE0)
                    Case "−"c, "ー"c
                        chars(i) = "-"c
                End Select
            Next
            Return New String(chars)
        End Function

    End Class

End Namespace
