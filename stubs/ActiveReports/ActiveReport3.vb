' ActiveReports 3 の代替: DataDynamics.ActiveReports.ActiveReport3 (帳票の定義と実行) の代わり。
' Run は ReportStart のあと FetchData を EOF が True のままになるまで呼び、各帯をその時の部品の値で写し取って
' 用紙の大きさ・向き・余白のページへ並べる (ページヘッダ/フッタは毎ページ、グループヘッダは最初の取得の後、
' RepeatStyle.OnPage のものは各ページに再印刷、グループフッタは最後、ページ番号 n / N は帳票ごと)。単位はインチ。
Imports DataDynamics.ActiveReports.Document
Imports DDDocument = DataDynamics.ActiveReports.Document.Document

Namespace DataDynamics.ActiveReports

    ''' <summary>
    ''' 余白 (インチ)
    ''' </summary>
    Public Class ReportMargins
        Public Property Left As Single = 1.0!
        Public Property Right As Single = 1.0!
        Public Property Top As Single = 1.0!
        Public Property Bottom As Single = 1.0!
    End Class

    ''' <summary>
    ''' 用紙の設定。PaperWidth/PaperHeight は縦置きの寸法でもよく、Landscape なら長辺を横にする。
    ''' </summary>
    Public Class ReportPageSettings
        Public Property DefaultPaperSize As Boolean = True
        Public ReadOnly Property Margins As New ReportMargins
        Public Property Orientation As PageOrientation = PageOrientation.Default
        Public Property PaperWidth As Single = 8.267716!
        Public Property PaperHeight As Single = 11.69291!
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4

        ''' <summary>向きを反映した用紙の幅と高さ</summary>
        Friend Function PageSize() As SizeF
            Dim w As Single = PaperWidth, h As Single = PaperHeight
            If (Orientation = PageOrientation.Landscape AndAlso w < h) OrElse (Orientation = PageOrientation.Portrait AndAlso w > h) Then
                Return New SizeF(h, w)
            End If
            Return New SizeF(w, h)
        End Function
    End Class

    ''' <summary>
    ''' 帳票の基底
    ''' </summary>
    Public Class ActiveReport3
        Implements System.ComponentModel.ISupportInitialize, IDisposable

        ''' <summary>FetchData の引数。EOF は呼び出しごとに True で始まり、データがあるとき手続きが False にする。</summary>
        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean = True
        End Class

        Public Delegate Sub FetchEventHandler(ByVal sender As Object, ByVal eArgs As FetchEventArgs)

        ''' <summary>
        ''' Only ReportStart and FetchData are raised here; ActiveReports also raises report events
        ''' such as DataInitialize and ReportEnd, which this stub does not declare.
        ''' </summary>
        Public Event ReportStart As EventHandler
        Public Event FetchData As FetchEventHandler

        Public ReadOnly Property Sections As New SectionCollection
        Public ReadOnly Property PageSettings As New ReportPageSettings
        Public ReadOnly Property StyleSheet As New DDCssLib.StyleSheet
        Public ReadOnly Property Document As New DDDocument("ARNet Document")
        Public Property PrintWidth As Single = 6.5!
        Public Property MasterReport As Boolean = True
        Public Property ScriptLanguage As String = "C#"

        Public Sub New()
        End Sub

        Private Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' 帳票を実行して Document.Pages を作り直す (常に同期)
        ''' </summary>
        Public Sub Run(ByVal syncDocument As Boolean)
            ' syncDocument is ignored. In ActiveReports, Run(False) builds the pages on a
            ' background thread and returns at once, whereas here every page is laid out before
            ' Run returns.
            Document.Pages.List.Clear()
            Dim lay As New PageLayout(Me)
            Produce(AddressOf lay.Place)
            lay.Finish()
        End Sub

        ''' <summary>
        ''' ReportStart と FetchData の順に帯を写し取り、place(セクション, 写し) へ渡す (非表示の帯は写しが Nothing)。
        ''' FetchData の手続きがなければ明細は 1 回。
        ''' </summary>
        Friend Sub Produce(ByVal place As Action(Of Section, BandShot))
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim css As String = StyleSheet.CssOf("Normal")
            Dim first As Boolean = True
            Do
                If FetchDataEvent IsNot Nothing Then
                    Dim e As New FetchEventArgs
                    RaiseEvent FetchData(Me, e)
                    If e.EOF Then Exit Do
                End If
                ' Group headers print once, after the first record, and group footers print once
                ' at the end. An ActiveReports GroupHeader instead starts a new group each time
                ' the value of its DataField changes, which this stub never checks.
                If first Then
                    For Each s As Section In Sections
                        If TypeOf s Is GroupHeader Then place(s, s.Shoot(css))
                    Next
                    first = False
                End If
                For Each s As Section In Sections
                    If TypeOf s Is Detail Then place(s, s.Shoot(css))
                Next
            Loop While FetchDataEvent IsNot Nothing
            If first Then Return
            For Each s As Section In Sections
                If TypeOf s Is GroupFooter Then place(s, s.Shoot(css))
            Next
        End Sub

        ''' <summary>
        ''' 副帳票として: ページヘッダ/フッタを除く帯を順に写し取る
        ''' </summary>
        Friend Function BodyBands() As List(Of BandShot)
            Dim bands As New List(Of BandShot)
            Produce(Sub(s, shot) If shot IsNot Nothing Then bands.Add(shot))
            Return bands
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Dispose(True)
            GC.SuppressFinalize(Me)
        End Sub

        Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        End Sub

        ''' <summary>
        ''' 帯をページへ並べる
        ''' </summary>
        Private Class PageLayout
            Private ReadOnly _rpt As ActiveReport3
            Private ReadOnly _size As SizeF
            Private ReadOnly _css As String
            Private ReadOnly _header As Section
            Private ReadOnly _footer As Section
            Private ReadOnly _pages As New List(Of ReportPage)
            ''' <summary>開いているグループヘッダ (外側から)。RepeatStyle.OnPage のものを各ページに再印刷する。</summary>
            Private ReadOnly _groups As New List(Of BandShot)
            Private _page As ReportPage
            Private _y As Single
            Private _emptyY As Single
            Private _bodyBottom As Single

            Friend Sub New(ByVal rpt As ActiveReport3)
                _rpt = rpt
                _size = rpt.PageSettings.PageSize()
                _css = rpt.StyleSheet.CssOf("Normal")
                For Each s As Section In rpt.Sections
                    If TypeOf s Is PageHeader Then _header = s
                    If TypeOf s Is PageFooter Then _footer = s
                Next
            End Sub

            Private ReadOnly Property Margins As ReportMargins
                Get
                    Return _rpt.PageSettings.Margins
                End Get
            End Property

            Friend Sub Place(ByVal s As Section, ByVal shot As BandShot)
                If TypeOf s Is PageHeader OrElse TypeOf s Is PageFooter Then Return
                If shot IsNot Nothing Then
                    If _page Is Nothing Then NewPage()
                    PutBand(shot)
                End If
                If TypeOf s Is GroupHeader Then _groups.Add(shot)
                If TypeOf s Is GroupFooter AndAlso _groups.Count > 0 Then _groups.RemoveAt(_groups.Count - 1)
            End Sub

            ''' <summary>最後のページを閉じ、ページ番号と総ページ数を入れて Document へ渡す</summary>
            Friend Sub Finish()
                If _page Is Nothing Then NewPage()
                ClosePage()
                For i As Integer = 0 To _pages.Count - 1
                    For Each it As PageItem In _pages(i).Items
                        If it.Summary = 1 Then it.Text = (i + 1).ToString()
                        If it.Summary = 2 Then it.Text = _pages.Count.ToString()
                    Next
                Next
                _rpt.Document.Pages.List.AddRange(_pages)
            End Sub

            Private Sub NewPage()
                If _page IsNot Nothing Then ClosePage()
                _page = New ReportPage With {.Width = _size.Width, .Height = _size.Height}
                _pages.Add(_page)
                _y = Margins.Top
                _bodyBottom = _size.Height - Margins.Bottom - If(_footer IsNot Nothing AndAlso _footer.Visible, _footer.Height, 0)
                If _header IsNot Nothing Then Draw(_header.Shoot(_css))
                For Each g As BandShot In _groups
                    If g IsNot Nothing AndAlso g.Repeat Then Draw(g)
                Next
                _emptyY = _y
            End Sub

            Private Sub ClosePage()
                If _footer Is Nothing Then Return
                _y = _bodyBottom
                Draw(_footer.Shoot(_css))
            End Sub

            ''' <summary>帯を今の位置に描いて下へ進む</summary>
            Private Sub Draw(ByVal shot As BandShot)
                If shot Is Nothing Then Return
                For Each it As PageItem In shot.Items
                    _page.Items.Add(it.Moved(Margins.Left, _y))
                Next
                _y += shot.Height
            End Sub

            ''' <summary>帯を置く。入らなければ次のページへ、1 ページより高ければ部品の切れ目で分ける。</summary>
            Private Sub PutBand(ByVal shot As BandShot)
                Const eps As Single = 0.001!
                Do
                    If _y + shot.Height <= _bodyBottom + eps Then
                        Draw(shot)
                        Return
                    End If
                    If _y > _emptyY + eps Then
                        NewPage()
                        Continue Do
                    End If
                    '空のページにも入らない: 部品をまたがない位置で切る
                    Dim cut As Single = _bodyBottom - _y
                    If cut <= eps Then
                        Draw(shot)
                        Return
                    End If
                    Dim moved As Boolean = True
                    While moved
                        moved = False
                        For Each it As PageItem In shot.Items
                            If it.Top < cut - eps AndAlso it.Bottom > cut + eps AndAlso it.Top > eps Then
                                cut = it.Top : moved = True
                            End If
                        Next
                    End While
                    Dim head As New BandShot With {.Height = cut}
                    Dim rest As New BandShot With {.Height = shot.Height - cut}
                    For Each it As PageItem In shot.Items
                        If it.Top < cut - eps Then head.Items.Add(it) Else rest.Items.Add(it.Moved(0, -cut))
                    Next
                    Draw(head)
                    NewPage()
                    shot = rest
                Loop
            End Sub
        End Class
    End Class

End Namespace
