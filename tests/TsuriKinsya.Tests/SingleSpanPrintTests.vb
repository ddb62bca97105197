' Takes the single-span result screen through printing. A 100 m span is computed and printed, the
' annotation dialog gets a text, and the report form's pages are checked for the displayed values
' and the annotation before the report is saved as a PDF. Each step runs in a nested Ui.OnShown
' handler registered before the click that opens its form. Print gathers what the report showed
' into locals, and the test asserts on them after Ui.Run returns.
Imports System.IO
Imports System.Text.RegularExpressions
Imports TsuriKinsya
Imports AR = DataDynamics.ActiveReports

''' <summary>
''' 単独径間の印刷: FrmTSub の印刷 → 注釈入力 → FrmReport (ARptTMain) → PDFの保存
''' </summary>
Public Class SingleSpanPrintTests

    <Fact>
    Public Sub 印刷すると注釈と結果の入った報告書が出てPDFに保存できる()
        Dim seen As New List(Of String)
        Dim shown As New Dictionary(Of String, String)
        Dim pages As List(Of String) = Nothing
        Dim caption As String = Nothing
        Dim pdf As String = Nothing
        Dim open As Boolean
        Ui.Run(Sub(top)
                   ' The PDF is deleted first so that the file read later can only come from this
                   ' run's save.
                   pdf = Path.Combine(Environment.CurrentDirectory, "単独径間.pdf")
                   File.Delete(pdf)
                   SingleSpanTests.OpenTMain(top, Sub(frm)
                                                      SingleSpanTests.FillSample(frm)
                                                      Ui.OnShown(Of FrmTSub)(Sub(s) Print(s, shown, seen, pdf, pages, caption, open))
                                                      Fld(Of Button)(frm, "btnCalc").PerformClick()
                                                  End Sub)
               End Sub)
        ' 画面に出た sf'・Dmax・T が報告書 (副帳票) に、注釈がページヘッダに印字される
        Dim printed As String = String.Join(vbLf, pages)
        ' Each value copied from the result labels must appear somewhere in the report page texts
        ' joined with line feeds.
        For Each n As String In New String() {"lblSfDash", "lblDmax", "lblT", "lblTDash"}
            Assert.Contains(shown(n), printed)
        Next
        Assert.Contains("試験用の注釈", pages(0))
        ' PDFの保存: 報告書と同じページ数の PDF
        Assert.Equal("PDFの保存", caption)
        Dim bytes As Byte() = File.ReadAllBytes(pdf)
        ' Decoding as ASCII keeps the PDF's structural keywords readable for the plain-text
        ' searches below.
        Dim body As String = System.Text.Encoding.ASCII.GetString(bytes)
        Assert.StartsWith("%PDF", body)
        ' There must be one "/Type /Page /" object per report page, and the page tree's "/Count n
        ' " must give the same number; a two-page report needs two page objects and "/Count 2 ".
        Assert.Equal(pages.Count, Regex.Matches(body, "/Type /Page /").Count)
        Assert.Contains("/Count " & pages.Count & " ", body)
        ' プリンタの無い印刷はメッセージで知らせ、報告書は開いたまま PDF に保存できる
        Assert.Equal({"印刷できませんでした。" & Environment.NewLine & "プリンタがインストールされていません。",
                      "PDFファイルを保存しました。" & Environment.NewLine & pdf}, seen)
        Assert.True(open)
    End Sub

    ''' <summary>径間 100m で計算して印刷し、注釈を入れて報告書を開き、ツールバーで印刷 (プリンタ無し) してから PDF に保存して閉じる</summary>
    Private Shared Sub Print(ByVal s As FrmTSub, ByVal shown As Dictionary(Of String, String), ByVal seen As List(Of String),
                             ByVal pdf As String, ByRef pages As List(Of String), ByRef caption As String, ByRef open As Boolean)
        ' VB lambdas cannot use ByRef parameters, so the handlers write into these locals, which
        ' are copied to pages, caption and open after the print click returns.
        Dim got As List(Of String) = Nothing
        Dim cap As String = Nothing
        Dim opened As Boolean
        SingleSpanTests.CalcSpan100(s, shown, "lblSfDash", "lblDmax", "lblT", "lblTDash")
        ' Registered before btnPrint; its own FrmReport handler is registered before btnOK,
        ' because pressing OK is what opens the report.
        Ui.OnShown(Of Cls.dlgTyuusyaku)(
            Sub(d)
                Ui.OnShown(Of FrmReport)(
                    Sub(r)
                        Try
                            Dim v As AR.Viewer.Viewer = Fld(Of AR.Viewer.Viewer)(r, "Viewer")
                            ' Page texts are taken from the viewer's document before either
                            ' toolbar button is pressed.
                            got = Ui.PageTexts(v.Document)
                            ' ツールバーの Id 1000 のボタン (AddExportMenu が足したもの) を押す
                            Dim strip As ToolStrip = v.Controls.OfType(Of ToolStrip)().First()
                            Dim btn As ToolStripItem = strip.Items.Cast(Of ToolStripItem)().First(
                                Function(i) TypeOf i.Tag Is AR.Toolbar.Tool AndAlso DirectCast(i.Tag, AR.Toolbar.Tool).Id = 1000)
                            cap = btn.Text
                            ' Answers for the print dialog and the no-printer message are queued
                            ' before the print button; the file answer and the OK for the saved
                            ' message are queued before the export button.
                            Ui.AnswerPrint()
                            Ui.Answer("OK", seen)
                            strip.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = "印刷").PerformClick()
                            Ui.AnswerFile(pdf)
                            Ui.Answer("OK", seen)
                            btn.PerformClick()
                            ' Read after both toolbar actions, so True shows that neither the
                            ' failed print nor the save closed the report.
                            opened = r.Visible
                        Finally
                            ' Closing in Finally keeps a failed step from leaving the report open
                            ' and holding up the rest of the flow.
                            r.Close()
                        End Try
                    End Sub)
                Fld(Of TextBox)(d, "txtChusyaku").Text = "試験用の注釈"
                Fld(Of Button)(d, "btnOK").PerformClick()
            End Sub)
        Fld(Of Button)(s, "btnPrint").PerformClick()
        pages = got
        caption = cap
        open = opened
        s.Close()
    End Sub

End Class
