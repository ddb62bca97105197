' ActiveReports 3 の代替: 帳票の部品 (ARControl, TextBox, Label, Line, SubReport, Border と列挙型) の代わり。
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    ''' <summary>枠線の種類</summary>
    Public Enum BorderLineStyle
        None = 0
        Solid = 1
        NoBorder = 2
    End Enum

    ''' <summary>集計の種類 (PageCount = ページ数)</summary>
    Public Enum SummaryType
        ''' <summary>
        ''' Only PageCount is declared here; the ActiveReports enum also has kinds such as
        ''' GrandTotal and SubTotal, which sum data fields.
        ''' </summary>
        None = 0
        PageCount = 1
    End Enum

    ''' <summary>集計の累計範囲 (All = 先頭からの累計 = ページ番号)</summary>
    Public Enum SummaryRunning
        None = 0
        All = 1
    End Enum

    ''' <summary>
    ''' 部品の四辺の枠線
    ''' </summary>
    Public Class Border
        Public Property TopColor As Color = Color.Black
        Public Property BottomColor As Color = Color.Black
        Public Property LeftColor As Color = Color.Black
        Public Property RightColor As Color = Color.Black
        Public Property TopStyle As BorderLineStyle = BorderLineStyle.None
        Public Property BottomStyle As BorderLineStyle = BorderLineStyle.None
        Public Property LeftStyle As BorderLineStyle = BorderLineStyle.None
        Public Property RightStyle As BorderLineStyle = BorderLineStyle.None

        ''' <summary>描画する辺の色 (上・右・下・左、線なしは Color.Empty)</summary>
        Friend Function SideColors() As Color()
            Return {SideColor(TopStyle, TopColor), SideColor(RightStyle, RightColor), SideColor(BottomStyle, BottomColor), SideColor(LeftStyle, LeftColor)}
        End Function

        Private Shared Function SideColor(ByVal style As BorderLineStyle, ByVal c As Color) As Color
            ' Only Solid draws a line. ActiveReports also has dashed, dotted, double and thick
            ' border styles, which this stub neither declares nor draws.
            If style = BorderLineStyle.Solid Then Return c
            Return Color.Empty
        End Function
    End Class

    ''' <summary>
    ''' 帳票部品の基底。位置と大きさはインチ。
    ''' </summary>
    Public MustInherit Class ARControl
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public ReadOnly Property Border As New Border

        Public ReadOnly Property Location As PointF
            Get
                Return New PointF(Left, Top)
            End Get
        End Property

        ''' <summary>
        ''' 今の値を描画要素として items に写す (dx, dy はバンド内の原点)。描いた下端 (インチ) を返す。
        ''' </summary>
        Friend MustOverride Function Snap(ByVal items As List(Of PageItem), ByVal dx As Single, ByVal dy As Single, ByVal normalCss As String) As Single

        ''' <summary>
        ''' 文字の枠を描画要素にする (TextBox, Label 共通)
        ''' </summary>
        Friend Function SnapText(ByVal items As List(Of PageItem), ByVal dx As Single, ByVal dy As Single, ByVal normalCss As String,
                                 ByVal text As String, ByVal css As String, ByVal rightToLeft As Boolean, ByVal summary As Integer) As Single
            Dim st As Dictionary(Of String, String) = CssStyle.Parse(normalCss & ";" & css)
            Dim it As New PageItem With {.X = dx + Left, .Y = dy + Top, .W = Width, .H = Height, .Text = If(text, ""), .Summary = summary, .Borders = Border.SideColors()}
            it.FontName = CssStyle.Value(st, "font-family", "Arial").Trim(""""c, "'"c, " "c)
            it.FontSize = CssStyle.Points(CssStyle.Value(st, "font-size", "10pt"))
            ' Only bold is read from the style. An italic font-style or an underline
            ' text-decoration, which ActiveReports applies, is ignored here.
            it.Bold = CssStyle.Value(st, "font-weight", "normal") = "bold"
            it.BackColor = CssStyle.ToColor(CssStyle.Value(st, "background-color", ""), Color.Empty)
            it.ForeColor = CssStyle.ToColor(CssStyle.Value(st, "color", ""), Color.Black)
            it.NoWrap = CssStyle.Value(st, "white-space", "") = "nowrap"
            '右から左の枠は文字を右端から並べる (左右の寄せも入れ替わる)
            it.RightToLeft = rightToLeft
            Select Case CssStyle.Value(st, "text-align", "left")
                Case "center" : it.Align = StringAlignment.Center
                Case "right" : it.Align = StringAlignment.Far
                Case Else : it.Align = StringAlignment.Near
            End Select
            Select Case CssStyle.Value(st, "vertical-align", "top")
                Case "middle" : it.VAlign = StringAlignment.Center
                Case "bottom" : it.VAlign = StringAlignment.Far
                Case Else : it.VAlign = StringAlignment.Near
            End Select
            items.Add(it)
            Return Top + Height
        End Function
    End Class

    ''' <summary>
    ''' 文字の枠
    ''' </summary>
    Public Class TextBox
        Inherits ARControl
        Implements System.ComponentModel.ISupportInitialize

        Public Property Text As String
        Public Property Style As String = ""
        ''' <summary>
        ''' CanGrow is stored but never read. ActiveReports grows the box downward to fit longer
        ''' text, while here the box is always drawn at its set Height and text that does not fit is
        ''' cut at the box edge.
        ''' </summary>
        Public Property CanGrow As Boolean = True
        Public Property RightToLeft As Boolean
        Public Property SummaryType As SummaryType = SummaryType.None
        Public Property SummaryRunning As SummaryRunning = SummaryRunning.None

        Private Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Friend Overrides Function Snap(ByVal items As List(Of PageItem), ByVal dx As Single, ByVal dy As Single, ByVal normalCss As String) As Single
            '集計: 累計はページ番号(1)、累計なしは総ページ数(2)
            Dim summary As Integer = 0
            If SummaryType = SummaryType.PageCount Then summary = If(SummaryRunning = SummaryRunning.All, 1, 2)
            Return SnapText(items, dx, dy, normalCss, Text, Style, RightToLeft, summary)
        End Function
    End Class

    ''' <summary>
    ''' 見出しの文字
    ''' </summary>
    Public Class Label
        Inherits ARControl
        Implements System.ComponentModel.ISupportInitialize

        Public Property Text As String
        Public Property Style As String = ""
        ''' <summary>
        ''' HyperLink is kept but Snap never uses it, so the label carries no link in the viewer or
        ''' the PDF, unlike ActiveReports, where it becomes clickable.
        ''' </summary>
        Public Property HyperLink As String

        Private Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Friend Overrides Function Snap(ByVal items As List(Of PageItem), ByVal dx As Single, ByVal dy As Single, ByVal normalCss As String) As Single
            Return SnapText(items, dx, dy, normalCss, Text, Style, False, 0)
        End Function
    End Class

    ''' <summary>
    ''' 直線 (X1,Y1)-(X2,Y2)、太さ LineWeight
    ''' </summary>
    Public Class Line
        Inherits ARControl

        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1.0!

        Friend Overrides Function Snap(ByVal items As List(Of PageItem), ByVal dx As Single, ByVal dy As Single, ByVal normalCss As String) As Single
            items.Add(New PageItem With {.IsLine = True, .X = dx + X1, .Y = dy + Y1, .X2 = dx + X2, .Y2 = dy + Y2, .LineWeight = LineWeight})
            Return Math.Max(Y1, Y2)
        End Function
    End Class

    ''' <summary>
    ''' 副帳票。バンドの印刷時にその帳票を実行し、バンド群をこの部品の位置へ縦に積む (バンドはその高さまで伸びる)。
    ''' </summary>
    Public Class SubReport
        Inherits ARControl

        Public Property Report As ActiveReport3

        Friend Overrides Function Snap(ByVal items As List(Of PageItem), ByVal dx As Single, ByVal dy As Single, ByVal normalCss As String) As Single
            Dim y As Single = Top
            If Report IsNot Nothing Then
                For Each band As BandShot In Report.BodyBands()
                    For Each it As PageItem In band.Items
                        items.Add(it.Moved(dx + Left, dy + y))
                    Next
                    y += band.Height
                Next
            End If
            Return Math.Max(y, Top + Height)
        End Function
    End Class

    ''' <summary>
    ''' Style の CSS 風文字列 ("key: value; ...") の読み取り
    ''' </summary>
    Friend Module CssStyle
        Friend Function Parse(ByVal css As String) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            For Each part As String In If(css, "").Split(";"c)
                Dim i As Integer = part.IndexOf(":"c)
                If i > 0 Then d(part.Substring(0, i).Trim().ToLowerInvariant()) = part.Substring(i + 1).Trim()
            Next
            Return d
        End Function

        Friend Function Value(ByVal d As Dictionary(Of String, String), ByVal key As String, ByVal def As String) As String
            Dim v As String = Nothing
            If d.TryGetValue(key, v) AndAlso v <> "" Then Return v
            Return def
        End Function

        ''' <summary>"9pt" などをポイントに</summary>
        Friend Function Points(ByVal s As String) As Single
            Dim v As Single
            If Single.TryParse(s.Replace("pt", "").Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, v) AndAlso v > 0 Then Return v
            Return 10.0!
        End Function

        Friend Function ToColor(ByVal s As String, ByVal def As Color) As Color
            If s = "" Then Return def
            Try
                Return ColorTranslator.FromHtml(s)
            Catch ex As Exception
                Return def
            End Try
        End Function
    End Module

End Namespace
