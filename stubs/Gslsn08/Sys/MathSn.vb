'************************************************************************************
' Gslsn08.Sys.MathSn の代替 (共通ライブラリの数値処理)
' 呼び出し元が使うメンバーのみ: 四捨五入、切り捨て、IIF、絶対値、符号、正符号付き文字列。
' System.Math と同じ名前のメンバーは持たない (Imports System.Math と併用されるため)。
'************************************************************************************
Namespace Gslsn08.Sys

    ''' <summary>
    ''' 数値処理
    ''' </summary>
    Public NotInheritable Class MathSn

        Private Sub New()
        End Sub

        ''' <summary>
        ''' 四捨五入 (0 から遠い方へ丸める)。NaN・無限大はそのまま返す
        ''' </summary>
        ''' <param name="value">値</param>
        ''' <param name="digits">小数桁数</param>
        ''' <param name="reserve">予備 (呼び出し側は常に False)</param>
        ''' <param name="reserveText">予備 (呼び出し側は常に "")</param>
        Public Shared Function MyRound(ByVal value As Double, ByVal digits As Integer, Optional ByVal reserve As Boolean = False, Optional ByVal reserveText As String = "") As Double
            If Double.IsNaN(value) OrElse Double.IsInfinity(value) OrElse Math.Abs(value) >= 7.9E+27 Then
                Return value
            End If
            '2進の誤差で 2.675 が 2.67 にならないよう、Decimal (有効15桁) に直して丸める
            Return CDbl(Math.Round(CDec(value), digits, MidpointRounding.AwayFromZero))
        End Function

        ''' <summary>
        ''' 四捨五入 (0 から遠い方へ丸める)
        ''' </summary>
        Public Shared Function MyRound(ByVal value As Decimal, ByVal digits As Integer, Optional ByVal reserve As Boolean = False, Optional ByVal reserveText As String = "") As Decimal
            Return Math.Round(value, digits, MidpointRounding.AwayFromZero)
        End Function

        ''' <summary>
        ''' 切り捨て (0 の方へ)
        ''' </summary>
        ''' <param name="value">値</param>
        ''' <param name="digits">小数桁数</param>
        ''' <param name="reserve">予備 (呼び出し側は常に False)</param>
        ''' <param name="reserveText">予備 (呼び出し側は常に "")</param>
        Public Shared Function MyRoundDown(ByVal value As Decimal, ByVal digits As Integer, ByVal reserve As Boolean, ByVal reserveText As String) As Decimal
            Dim scale As Decimal = 1D
            For i As Integer = 1 To digits
                scale *= 10D
            Next
            Return Decimal.Truncate(value * scale) / scale
        End Function

        ''' <summary>
        ''' 条件により文字列を選ぶ
        ''' </summary>
        Public Shared Function MyIIF(ByVal condition As Boolean, ByVal truePart As String, ByVal falsePart As String) As String
            If condition Then
                Return truePart
            End If
            Return falsePart
        End Function

        ''' <summary>
        ''' 絶対値 (NaN はそのまま)
        ''' </summary>
        Public Shared Function MyAbs(ByVal value As Double) As Double
            Return Math.Abs(value)
        End Function

        ''' <summary>
        ''' 符号 (-1, 0, 1)。NaN は例外にせず 0 を返す
        ''' </summary>
        Public Shared Function MySgn(ByVal value As Double) As Integer
            If value > 0 Then
                Return 1
            ElseIf value < 0 Then
                Return -1
            End If
            Return 0
        End Function

        ''' <summary>
        ''' 正の数の文字列に "+" を付ける (負の数・0・数値でない文字列はそのまま)
        ''' </summary>
        ''' <param name="value">数値の文字列 (例: "12.3")</param>
        ''' <returns>例: "+12.3"</returns>
        Public Shared Function StringSignPlus(ByVal value As String) As String
            Dim num As Double
            If Double.TryParse(value, num) AndAlso num > 0 AndAlso Not value.TrimStart.StartsWith("+") Then
                Return "+" & value
            End If
            Return value
        End Function

    End Class

End Namespace
