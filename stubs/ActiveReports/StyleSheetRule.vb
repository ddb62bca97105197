' ActiveReports 3 の代替: DDCssLib (帳票のスタイルシート規則) の代わり。
Namespace DDCssLib

    ''' <summary>
    ''' スタイルシートの規則 (CSS 風の文字列と名前)。
    ''' </summary>
    Public Class StyleSheetRule
        Friend ReadOnly Css As String
        Friend ReadOnly RuleName As String

        Public Sub New(ByVal css As String, ByVal name As String)
            Me.Css = css
            Me.RuleName = name
        End Sub

        Public Sub New(ByVal css As String, ByVal name As String, ByVal parentName As String)
            ' parentName is ignored, so nothing comes from the parent rule, which the library's
            ' rules inherit from.
            Me.New(css, name)
        End Sub
    End Class

    ''' <summary>
    ''' 帳票のスタイルシート。"Normal" 規則が文字の既定の書式になる。
    ''' </summary>
    Public Class StyleSheet
        Private ReadOnly _rules As New List(Of StyleSheetRule)

        Public Sub Add(ByVal rule As StyleSheetRule)
            _rules.Add(rule)
        End Sub

        ''' <summary>
        ''' 名前の規則の CSS (なければ空文字)
        ''' </summary>
        Friend Function CssOf(ByVal name As String) As String
            For Each r As StyleSheetRule In _rules
                If r.RuleName = name Then Return r.Css
            Next
            Return ""
        End Function
    End Class

End Namespace
