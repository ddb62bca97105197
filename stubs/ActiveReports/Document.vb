' ActiveReports 3 の代替: DataDynamics.ActiveReports.Document (出来上がった帳票のページ群) の代わり。
' ページは描画要素 (文字の枠・直線) の一覧で、画面・印刷・PDF は同じ PageRenderer で描く。
Imports System.Drawing.Drawing2D

Namespace DataDynamics.ActiveReports.Document

    ''' <summary>用紙の向き</summary>
    Public Enum PageOrientation
        [Default] = 0
        Portrait = 1
        Landscape = 2
    End Enum

    ''' <summary>
    ''' 出来上がった帳票 (ページの集まり)
    ''' </summary>
    Public Class Document
        Friend ReadOnly DocumentName As String
        Public ReadOnly Property Pages As New PagesCollection

        Public Sub New(ByVal name As String)
            DocumentName = name
        End Sub
    End Class

    ''' <summary>
    ''' ページの集まり。AddRange で他の帳票のページを後ろへ足す。
    ''' </summary>
    Public Class PagesCollection
        ''' <summary>
        ''' Only AddRange is public. The ActiveReports PagesCollection also gives a Count and
        ''' indexed access to each page, which callers cannot use here.
        ''' </summary>
        Friend ReadOnly List As New List(Of ReportPage)

        Public Sub AddRange(ByVal pages As PagesCollection)
            List.AddRange(pages.List)
        End Sub
    End Class

    ''' <summary>1 ページ (大きさはインチ)</summary>
    Friend Class ReportPage
        Friend Width As Single
        Friend Height As Single
        Friend ReadOnly Items As New List(Of PageItem)
    End Class

    ''' <summary>
    ''' 描画要素: 文字の枠 (X,Y,W,H) または直線 (X,Y)-(X2,Y2)。単位はインチ。
    ''' </summary>
    Friend Class PageItem
        Friend IsLine As Boolean
        Friend X, Y, W, H, X2, Y2 As Single
        Friend Text As String = ""
        Friend FontName As String = "Arial"
        Friend FontSize As Single = 10
        Friend Bold As Boolean
        Friend Align As StringAlignment
        Friend VAlign As StringAlignment
        Friend NoWrap As Boolean
        ''' <summary>右から左の枠 (文字を右端から並べ、Near が右寄せ)</summary>
        Friend RightToLeft As Boolean
        Friend BackColor As Color = Color.Empty
        Friend ForeColor As Color = Color.Black
        ''' <summary>上・右・下・左の枠線の色 (線なしは Color.Empty)</summary>
        Friend Borders As Color() = {Color.Empty, Color.Empty, Color.Empty, Color.Empty}
        Friend LineWeight As Single = 1
        ''' <summary>0: なし、1: ページ番号、2: 総ページ数</summary>
        Friend Summary As Integer

        Friend ReadOnly Property Top As Single
            Get
                Return If(IsLine, Math.Min(Y, Y2), Y)
            End Get
        End Property

        Friend ReadOnly Property Bottom As Single
            Get
                Return If(IsLine, Math.Max(Y, Y2), Y + H)
            End Get
        End Property

        ''' <summary>(dx, dy) だけずらした写し</summary>
        Friend Function Moved(ByVal dx As Single, ByVal dy As Single) As PageItem
            Dim it As PageItem = DirectCast(MemberwiseClone(), PageItem)
            it.X += dx : it.Y += dy : it.X2 += dx : it.Y2 += dy
            Return it
        End Function
    End Class

    ''' <summary>
    ''' 写し取った帯 (セクション 1 回分): 高さと、帯の左上を原点とする描画要素
    ''' </summary>
    Friend Class BandShot
        Friend Height As Single
        Friend Repeat As Boolean
        Friend ReadOnly Items As New List(Of PageItem)
    End Class

    ''' <summary>
    ''' ページを Graphics に描く (画面・印刷・PDF 共通)。scale は 1 インチあたりの単位数。
    ''' </summary>
    Friend Module PageRenderer
        Friend Sub Draw(ByVal g As Graphics, ByVal page As ReportPage, ByVal scale As Single)
            Dim fonts As New Dictionary(Of String, Font)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            g.FillRectangle(Brushes.White, 0, 0, page.Width * scale, page.Height * scale)
            Dim hair As Single = Math.Max(1.0!, scale / 96.0!)
            Try
                For Each it As PageItem In page.Items
                    If it.IsLine Then
                        ' Lines are always drawn solid and black. The ActiveReports Line also has
                        ' LineColor and LineStyle, which this stub lacks.
                        Using pen As New Pen(Color.Black, Math.Max(1.0!, it.LineWeight * scale / 96.0!))
                            g.DrawLine(pen, it.X * scale, it.Y * scale, it.X2 * scale, it.Y2 * scale)
                        End Using
                        Continue For
                    End If
                    Dim r As New RectangleF(it.X * scale, it.Y * scale, it.W * scale, it.H * scale)
                    If Not it.BackColor.IsEmpty Then
                        Using b As New SolidBrush(it.BackColor)
                            g.FillRectangle(b, r)
                        End Using
                    End If
                    If it.Text <> "" Then
                        Dim key As String = it.FontName & "|" & it.FontSize & "|" & it.Bold
                        If Not fonts.ContainsKey(key) Then
                            fonts(key) = New Font(FamilyName(it.FontName), it.FontSize * scale / 72.0!, If(it.Bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel)
                        End If
                        Using sf As New StringFormat, b As New SolidBrush(it.ForeColor)
                            sf.Alignment = it.Align
                            sf.LineAlignment = it.VAlign
                            If it.NoWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                            If it.RightToLeft Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.DirectionRightToLeft
                            g.DrawString(it.Text, fonts(key), b, r, sf)
                        End Using
                    End If
                    Dim corners As PointF() = {New PointF(r.Left, r.Top), New PointF(r.Right, r.Top), New PointF(r.Right, r.Bottom), New PointF(r.Left, r.Bottom)}
                    For side As Integer = 0 To 3
                        If it.Borders(side).IsEmpty Then Continue For
                        Using pen As New Pen(it.Borders(side), hair)
                            g.DrawLine(pen, corners(side), corners((side + 1) Mod 4))
                        End Using
                    Next
                Next
            Finally
                For Each f As Font In fonts.Values
                    f.Dispose()
                Next
            End Try
        End Sub

        ''' <summary>
        ''' 画像に描く解像度の単位。libgdiplus は字送りを整数ピクセルに丸めるので、画像はこの倍数の dpi で描く
        ''' (整数ポイントの文字の半角幅が整数ピクセルになる。画面の 96dpi で描くと 10pt の半角が 5% 広がる)。
        ''' </summary>
        Friend Const ImageDpi As Integer = 144

        ''' <summary>ページを dpi (ImageDpi の倍数) の画像に描く (画面・PDF)</summary>
        Friend Function DrawBitmap(ByVal page As ReportPage, ByVal dpi As Integer) As Bitmap
            Dim bmp As New Bitmap(CInt(Math.Ceiling(page.Width * dpi)), CInt(Math.Ceiling(page.Height * dpi)), Imaging.PixelFormat.Format24bppRgb)
            bmp.SetResolution(dpi, dpi)
            Using g As Graphics = Graphics.FromImage(bmp)
                Draw(g, page, dpi)
            End Using
            Return bmp
        End Function

        ''' <summary>
        ''' 帳票の書体名を描く書体名にする。この機械に無い「ＭＳ 明朝」「ＭＳ ゴシック」(「ＭＳ Ｐ明朝」「ＭＳ Ｐゴシック」) は、
        ''' 字幅の同じ IPAMincho・IPAGothic (IPAPMincho・IPAPGothic) で描く。
        ''' </summary>
        Private Function FamilyName(ByVal name As String) As String
            Using ff As New FontFamily(name)
                If ff.Name = name OrElse Not name.StartsWith("ＭＳ ") Then Return name
            End Using
            Return "IPA" & If(name.Contains("Ｐ"), "P", "") & If(name.Contains("ゴシック"), "Gothic", "Mincho")
        End Function
    End Module

End Namespace
