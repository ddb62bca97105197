' ActiveReports 3 の代替: DataDynamics.ActiveReports.Export.Pdf.PdfExport (PDF 出力) の代わり。
' 各ページをビューアと同じ PageRenderer で 144dpi の画像に描き、JPEG (DCTDecode) として最小限の PDF に埋め込む。
Imports System.IO
Imports System.Drawing.Imaging
Imports DataDynamics.ActiveReports.Document
Imports DDDocument = DataDynamics.ActiveReports.Document.Document

Namespace DataDynamics.ActiveReports.Export.Pdf

    Public Class PdfExport
        Implements IDisposable

        Public Sub New()
        End Sub

        ''' <summary>
        ''' 帳票の全ページを PDF ファイルに書く
        ''' </summary>
        Public Sub Export(ByVal document As DDDocument, ByVal filePath As String)
            Dim pages As List(Of ReportPage) = document.Pages.List
            Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                Dim offsets As New List(Of Long)
                Dim write As Action(Of String) = Sub(s)
                                                     Dim b As Byte() = Text.Encoding.ASCII.GetBytes(s)
                                                     fs.Write(b, 0, b.Length)
                                                 End Sub
                Dim beginObj As Action = Sub()
                                             offsets.Add(fs.Position)
                                             write(offsets.Count & " 0 obj" & vbLf)
                                         End Sub
                write("%PDF-1.4" & vbLf)
                '1: カタログ、2: ページの集まり、ページ i ごとに 3+3i: ページ、4+3i: 画像、5+3i: 内容
                beginObj()
                write("<< /Type /Catalog /Pages 2 0 R >>" & vbLf & "endobj" & vbLf)
                beginObj()
                Dim kids As New Text.StringBuilder
                For i As Integer = 0 To pages.Count - 1
                    kids.Append(3 + 3 * i).Append(" 0 R ")
                Next
                write("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pages.Count & " >>" & vbLf & "endobj" & vbLf)
                For i As Integer = 0 To pages.Count - 1
                    Dim wPt As String = Pt(pages(i).Width), hPt As String = Pt(pages(i).Height)
                    beginObj()
                    write("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & wPt & " " & hPt & "] /Resources << /XObject << /Im0 " & (4 + 3 * i) &
                          " 0 R >> /ProcSet [/PDF /ImageC] >> /Contents " & (5 + 3 * i) & " 0 R >>" & vbLf & "endobj" & vbLf)
                    Dim w As Integer, h As Integer
                    Dim jpeg As Byte() = PageJpeg(pages(i), w, h)
                    beginObj()
                    write("<< /Type /XObject /Subtype /Image /Width " & w & " /Height " & h & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " & jpeg.Length & " >>" & vbLf & "stream" & vbLf)
                    fs.Write(jpeg, 0, jpeg.Length)
                    write(vbLf & "endstream" & vbLf & "endobj" & vbLf)
                    Dim content As String = "q " & wPt & " 0 0 " & hPt & " 0 0 cm /Im0 Do Q"
                    beginObj()
                    write("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream" & vbLf & "endobj" & vbLf)
                Next
                Dim xref As Long = fs.Position
                write("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o As Long In offsets
                    write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub

        ''' <summary>インチをポイントの文字列に</summary>
        Private Shared Function Pt(ByVal inch As Single) As String
            Return (inch * 72.0!).ToString("0.##", Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>ページを画像に描いて JPEG にする</summary>
        Private Shared Function PageJpeg(ByVal page As ReportPage, ByRef w As Integer, ByRef h As Integer) As Byte()
            ' Unlike the ActiveReports PdfExport, which writes text and lines as PDF text and
            ' vector drawing, each page becomes a single JPEG image here. The PDF therefore has no
            ' selectable or searchable text, and its edges blur when zoomed.
            Using bmp As Bitmap = PageRenderer.DrawBitmap(page, PageRenderer.ImageDpi), ms As New MemoryStream
                w = bmp.Width
                h = bmp.Height
                Dim codec As ImageCodecInfo = Array.Find(ImageCodecInfo.GetImageEncoders(), Function(c) c.FormatID = ImageFormat.Jpeg.Guid)
                Using ps As New EncoderParameters(1)
                    ps.Param(0) = New EncoderParameter(Encoder.Quality, 90L)
                    bmp.Save(ms, codec, ps)
                End Using
                Return ms.ToArray()
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
