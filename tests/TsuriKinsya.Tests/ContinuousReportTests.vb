' Prints continuous-span results from the result screen FrmRSub into the FrmReport viewer and
' checks what lands on the pages. PrintReport sets the five print checkboxes, registers a handler
' that runs an action on the viewer and then closes it, and clicks print and back. The handler
' must be registered before the click, because the viewer appears during the click. The theory
' compares page text with values read from the same study's calculation object and DtEnsen. The
' fact saves the R03 page as a PDF and measures the position bars in its image against the tower
' columns taken from the document's item coordinates.
Imports TsuriKinsya

''' <summary>
''' 連続径間の印刷: FrmRSub の印刷(ckb01～ckb05) → FrmReport(帳票ビューア)
''' </summary>
Public Class ContinuousReportTests

    ''' <summary>ページの節(R01 鉄塔縦断条件、R02 入力条件、R03 弛度張力、R04 各種状況、R05 負荷係数)</summary>
    Private Shared Function Section(ByVal page As String) As String
        ' The checks run in order and the first match decides the section. A page containing none
        ' of the four markers counts as R05.
        If page.Contains("補正支持点高低差[m]") Then Return "R01"
        If page.Contains("** 入 力 条 件 **") Then Return "R02"
        If page.Contains("DIP") Then Return "R03"
        If page.Contains("φ") Then Return "R04"
        Return "R05"
    End Function

    ''' <summary>表の1列(状態)の先頭 count 行を「|」でつなぐ</summary>
    Private Shared Function Column(ByVal dt As DataTable, ByVal col As Integer, ByVal count As Integer) As String
        ' Take stops early if the table has fewer than count rows. Values are trimmed so that they
        ' match the trimmed page lines.
        Return String.Join("|", dt.Rows.Cast(Of DataRow).Take(count).Select(Function(r) r(col).ToString.Trim()))
    End Function

    ''' <summary>結果画面の印刷項目(ckb01～ckb05)</summary>
    Private Shared ReadOnly Boxes As String() = {"ckb01SekkeiJyouken", "ckb02InputJyouken", "ckb03ChidoTension", "ckb04VariousConditions", "ckb05LoadCoefficient"}

    ''' <summary>結果画面で印刷項目のうち boxes を選んで印刷し、開いた帳票ビューアで act を実行して閉じ、検討画面へ戻る</summary>
    Private Shared Sub PrintReport(ByVal s As FrmRSub, ByVal w As Watch, ByVal boxes As String(), ByVal act As Action(Of DataDynamics.ActiveReports.Viewer.Viewer))
        ' Every box is set explicitly, checked only if it is in boxes, so a selection from an
        ' earlier print cannot carry over.
        For Each ckb As String In ContinuousReportTests.Boxes
            Fld(Of CheckBox)(s, ckb).Checked = boxes.Contains(ckb)
        Next
        ' The handler runs while the print click is still in progress, then closes the viewer so
        ' the click can return.
        w.OnShown(Of FrmReport)(Sub(r)
                                    act(Fld(Of DataDynamics.ActiveReports.Viewer.Viewer)(r, "Viewer"))
                                    r.Close()
                                End Sub)
        Fld(Of Button)(s, "btnPrint").PerformClick()
        ' After the viewer has closed, the back button closes the result screen, which lets the
        ' calculation click in the caller return.
        Fld(Of Button)(s, "btnPre").PerformClick()
    End Sub

    ''' <summary>
    ''' 5項目をすべて選んで印刷すると、節が R01～R05 の順に並び、各節に計算結果の表の値が印刷単位で印字される。
    ''' 4径間(延線、CGS で入力・CGS で印刷)は Type1、22径間(回収、CGS で入力・SI で印刷)は Type2 の様式(20径間で段を分ける)。
    ''' </summary>
    <Theory>
    <InlineData(0, False, "延線鉄塔基数：3基", "kgf", "( D )|No.22|No.23|No.24|( E )", "[10]：GSW 90[mm²]", "3000 [ kgf ]")>
    <InlineData(1, True, "延線鉄塔基数：21基", "kN ", "No.21|No.22|( E )", "[8]：6×37 C種 20[mm]", "29.42 [ kN  ]")>
    Public Sub 五項目の印刷で各節が計算結果どおり印刷単位で印字される(ByVal line As Integer, ByVal printSi As Boolean, ByVal towerCount As String,
                                                     ByVal unit As String, ByVal towers As String, ByVal shijisen As String, ByVal maxTension As String)
        Dim pages As List(Of String) = Nothing
        ' Filled inside the study from the calculation results, so the page text is compared with
        ' the very numbers that produced it.
        Dim expected As New List(Of String)
        Ui.Run(Sub(top)
                   Using w As New Watch
                       ContinuousSpanTests.OpenRMain(top, line, Sub(frm)
                                                                    ContinuousSpanTests.SetUnit(frm, w, False)
                                                                    ContinuousSpanTests.FillGrid(frm, "40.0", "5.0")
                                                                    If line = 0 Then ContinuousSpanTests.FillEnsen(frm, 0) Else ContinuousSpanTests.FillKaisyuu(frm, False)
                                                                    ' The result screen opens during the calculation
                                                                    ' click, so its handler is registered first.
                                                                    w.OnShown(Of FrmRSub)(
                                                                        Sub(s)
                                                                            Fld(Of RadioButton)(s, If(printSi, "rdoPrintSI", "rdoPrintCGS")).PerformClick()
                                                                            PrintReport(s, w, Boxes, Sub(v) pages = Ui.PageTexts(v.Document))
                                                                        End Sub)
                                                                    Fld(Of Button)(frm, "btnCalc").PerformClick()
                                                                    ' 帳票と比べる計算結果(1段は鉄塔21基・径間20まで)
                                                                    Dim calc As Cls.ClsCalcR = frm.IstCalcR
                                                                    Dim ensen As DataTable = frm.DtEnsen
                                                                    Dim n As Integer = ensen.Rows.Count
                                                                    ' k is the row of the first span with a nonzero
                                                                    ' a(m). Its 13 named columns, plus the corrected
                                                                    ' height difference of the same row, must appear on
                                                                    ' R01 as consecutive lines.
                                                                    Dim k As Integer = ensen.Rows.IndexOf(ensen.Rows.Cast(Of DataRow).First(Function(r) CDbl(r("a(m)")) <> 0))
                                                                    expected.Add(String.Join("|", {"鉄塔番号", "鉄塔～鉄塔", "S(m)", "H(m)", "L1(m)", "L2(m)", "L38m)", "θ(°)", "θ(’)", "a(m)", "b(m)", "c(m)", "δ(m)"}.Select(Function(c) ensen.Rows(k)(c).ToString)) &
                                                                                 "|" & calc.DtHoseiShijiKouteisa.Rows(k)(0).ToString)
                                                                    ' Only the first tier is compared. For example, n =
                                                                    ' 22 gives Math.Min(23, 21) = 21 Tsa values, and
                                                                    ' Math.Min(21, 20) = 20 V values on the next line.
                                                                    expected.Add(Column(calc.DtTsa2(printSi), 0, Math.Min(n + 1, 21)))
                                                                    expected.Add(Column(calc.DtV2(printSi), 0, Math.Min(n - 1, 20)))
                                                                    ' Column n \ 2 picks a middle state, for example
                                                                    ' column 2 when n = 4.
                                                                    expected.Add(Column(calc.DtHukaKeisuu, n \ 2, Math.Min(n, 20)))
                                                                End Sub)
                   End Using
               End Sub)
        Dim sections As New List(Of String)
        ' Consecutive pages of the same section collapse into one entry, so a section spread over
        ' several pages counts once. A section that reappears later would be listed twice and fail
        ' the order check.
        For Each p As String In pages.Select(AddressOf Section)
            If sections.LastOrDefault() <> p Then sections.Add(p)
        Next
        Assert.Equal({"R01", "R02", "R03", "R04", "R05"}, sections)
        ' All page lines are trimmed and joined with "|", with a "|" added at each end. Searching
        ' for "|text|" then matches whole lines, and a pipe-joined expected value must match
        ' consecutive lines in order.
        Dim items As String = "|" & String.Join("|", pages.SelectMany(Function(p) p.Split(ChrW(10))).Select(Function(t) t.Trim())) & "|"
        ' 見出し(延線鉄塔基数、R03・R04 の凡例の印刷単位)
        For Each text As String In {towerCount, "支持点張力[" & unit & "]", "V：垂直荷重[" & unit & "]"}
            ' Headings are searched without surrounding bars, so here a match inside a longer line
            ' is enough.
            Assert.Contains(text, items)
        Next
        ' 鉄塔番号、R02 の支持線と最大支持点張力(印刷単位に換算)、R01 の障害物のある径間の行、R03 の Tsa・R04 の V(状態1)・R05 の負荷係数(中ほどの状態)
        For Each text As String In {towers, shijisen, maxTension}.Concat(expected)
            Assert.Contains("|" & text & "|", items)
        Next
    End Sub

    ''' <summary>
    ''' 4径間の延線を逆方向((D)←(E))で印刷して PDF に保存すると、R03 の各状態の位置表示の付け線(=)が (E) から 1 径間ずつ伸び、
    ''' 両端が鉄塔の列に揃う(PDF に描かれた "=" の両端を (D)=0～(E)=4 の列で読み、1/4 径間以内なら列の番号にする)。
    ''' </summary>
    <Fact>
    Public Sub 逆方向の延線の位置表示は付け線がEの鉄塔から列に揃って伸びる()
        ' The PDF path is set inside the run and read after it. doc keeps the viewer's document,
        ' so its coordinates can be read once the screens are gone.
        Dim pdf As String = Nothing
        Dim doc As DataDynamics.ActiveReports.Document.Document = Nothing
        Ui.Run(Sub(top)
                   pdf = IO.Path.Combine(Environment.CurrentDirectory, "逆方向の延線.pdf")
                   Using w As New Watch
                       ContinuousSpanTests.OpenRMain(top, 0, Sub(frm)
                                                                 ContinuousSpanTests.SetUnit(frm, w, False)
                                                                 ContinuousSpanTests.FillGrid(frm, "40.0", "5.0")
                                                                 ' FillEnsen sets the stringing direction to index 1,
                                                                 ' which the summary describes as (D)←(E).
                                                                 ContinuousSpanTests.FillEnsen(frm, 0)
                                                                 w.OnShown(Of FrmRSub)(
                                                                     Sub(s) PrintReport(s, w, {"ckb03ChidoTension"},
                                                                                        Sub(v)
                                                                                            doc = v.Document
                                                                                            Ui.AnswerFile(pdf)
                                                                                            ' The "PDFの保存" item is looked up by its text in the
                                                                                            ' viewer's first ToolStrip. Ui.AnswerFile has just
                                                                                            ' been given the target path.
                                                                                            v.Controls.OfType(Of ToolStrip)().First().Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = "PDFの保存").PerformClick()
                                                                                        End Sub))
                                                                 Fld(Of Button)(frm, "btnCalc").PerformClick()
                                                             End Sub)
                   End Using
               End Sub)
        ' 1ページ目(R03)の文字の枠(インチ): (D)・(E) の列の中央と、状態ごとの位置表示
        Dim value As Func(Of Object, String, Object) = AddressOf Fld(Of Object)
        Dim page As Object = CType(value(doc.Pages, "List"), IList)(0)
        ' Items with empty text are dropped, leaving the text boxes whose positions are measured
        ' below.
        Dim items As List(Of Object) = CType(value(page, "Items"), IEnumerable).Cast(Of Object).Where(Function(it) value(it, "Text") <> "").ToList()
        ' The center of a column is X + W/2 of the first item with exactly that text, in the
        ' page's inch units.
        Dim center As Func(Of String, Single) = Function(t) items.Where(Function(it) value(it, "Text") = t).Select(Function(it) CSng(value(it, "X") + value(it, "W") / 2)).First()
        Dim d As Single = center("( D )"), e As Single = center("( E )")
        ' PDF の1ページ目の画像で、各枠の "=" (縦に線が2本並ぶ画素の列。"~" は1本) の両端を読む
        Dim bytes As Byte() = IO.File.ReadAllBytes(pdf)
        ' The PDF bytes are read as ASCII and searched for the first "/Length N >>" stream header.
        ' Its data starts right after the match and is N bytes long, and the next lines decode
        ' those bytes as the page image.
        Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(Text.Encoding.ASCII.GetString(bytes), "/Length (\d+) >>\nstream\n")
        Dim got As New List(Of String)
        Using bmp As New Drawing.Bitmap(New IO.MemoryStream(bytes, m.Index + m.Length, CInt(m.Groups(1).Value)))
            ' Pixels per inch: the image width in pixels divided by the page width in inches.
            Dim dpi As Single = bmp.Width / CSng(value(page, "Width"))
            Dim tower As Func(Of Integer, String) = Function(x)
                                                        ' Maps a pixel column to a tower position so that
                                                        ' (D)'s center is 0 and (E)'s center is 4. For
                                                        ' example, a column exactly halfway between the two
                                                        ' centers gives t = 2.
                                                        Dim t As Double = (x / dpi - d) / (e - d) * 4
                                                        ' A position within a quarter span of a whole tower
                                                        ' is reported as that tower. For example, t = 2.9
                                                        ' gives "3", but t = 2.6 stays "2.60".
                                                        Return If(Math.Abs(t - Math.Round(t)) <= 0.25, Math.Round(t).ToString(), t.ToString("0.00"))
                                                    End Function
            ' Only items whose text consists of "=", "~" and spaces are measured, so got holds one
            ' entry per state row.
            For Each row As Object In items.Where(Function(it) Text.RegularExpressions.Regex.IsMatch(value(it, "Text"), "^ *[=~][=~ ]*$"))
                Dim y0 As Integer = CInt(value(row, "Y") * dpi), y1 As Integer = CInt((value(row, "Y") + value(row, "H")) * dpi)
                ' A pixel column is marked when at least two dark pixels (brightness below 0.6)
                ' sit directly under a light pixel. That happens with the two strokes of "=", but
                ' not with the single stroke of "~".
                Dim marks As List(Of Integer) = Enumerable.Range(CInt(value(row, "X") * dpi), CInt(value(row, "W") * dpi)).Where(
                    Function(x) Enumerable.Range(y0, y1 - y0).Count(Function(y) bmp.GetPixel(x, y).GetBrightness() < 0.6 AndAlso bmp.GetPixel(x, y - 1).GetBrightness() >= 0.6) >= 2).ToList()
                ' The first and last marked columns give the bar's two ends; a row without any "="
                ' records an empty string.
                got.Add(If(marks.Count = 0, "", tower(marks.First()) & ".." & tower(marks.Last())))
            Next
        End Using
        ' The first state shows no bar. Each later state's bar starts one tower further from (E),
        ' and always ends at (E), column 4.
        Assert.Equal({"", "3..4", "2..4", "1..4", "0..4"}, got)
    End Sub

End Class
