' ActiveReports 3 の代替: DataDynamics.ActiveReports.Viewer (帳票のページを表示する画面部品) の代わり。
' ページは PDF 出力と同じ PageRenderer で描く。ツールバーの既定のツールは印刷・拡大縮小・表示形式・ページ移動が働き、
' どのクリックでも ToolClick を起こす。
Imports System.Windows.Forms
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toolbar
Imports DDDocument = DataDynamics.ActiveReports.Document.Document

Namespace DataDynamics.ActiveReports.Viewer

    ''' <summary>表示形式</summary>
    Public Enum ViewType
        Normal = 0
        MultiplePage = 1
        Continuous = 2
    End Enum

    ''' <summary>
    ''' 表示の設定 (CurrentPage は 0 始まり)
    ''' </summary>
    Public Class ReportView
        Private ReadOnly _owner As Viewer
        Private _currentPage As Integer
        Private _cols As Integer = 1
        Private _rows As Integer = 1
        Private _viewType As ViewType = ViewType.Normal

        Friend Sub New(ByVal owner As Viewer)
            _owner = owner
        End Sub

        Public Property CurrentPage As Integer
            Get
                Return _currentPage
            End Get
            Set(ByVal value As Integer)
                _currentPage = Math.Max(0, Math.Min(value, _owner.PageCount - 1))
                _owner.RefreshView(True)
            End Set
        End Property

        Public Property MultiplePageCols As Integer
            Get
                Return _cols
            End Get
            Set(ByVal value As Integer)
                _cols = Math.Max(1, value)
                _owner.RefreshView(False)
            End Set
        End Property

        Public Property MultiplePageRows As Integer
            Get
                Return _rows
            End Get
            Set(ByVal value As Integer)
                _rows = Math.Max(1, value)
                _owner.RefreshView(False)
            End Set
        End Property

        Public Property ViewType As ViewType
            Get
                Return _viewType
            End Get
            Set(ByVal value As ViewType)
                _viewType = value
                _owner.RefreshView(True)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' 目次欄の設定 (この代替では目次を作らない)
    ''' </summary>
    Public Class TableOfContentsPane
        Public Property Text As String = ""
        Public Property Width As Integer = 200
    End Class

    ''' <summary>
    ''' 帳票のビューア
    ''' </summary>
    Public Class Viewer
        Inherits UserControl

        Private Const Gap As Integer = 10
        ''' <summary>倍率の段階 (倍率欄と拡大・縮小)</summary>
        Private Shared ReadOnly ZoomLevels As Single() = {0.25!, 0.5!, 0.75!, 1.0!, 1.5!, 2.0!, 4.0!}
        Private ReadOnly _strip As New ToolStrip
        Private ReadOnly _area As New PageArea
        Private _document As DDDocument
        Private _zoom As Single = 1.0!
        Private _findText As String = ""
        ''' <summary>ツールバーの表示を更新中 (倍率欄の変更を操作と見なさない)</summary>
        Private _showing As Boolean

        Public Event ToolClick(ByVal sender As Object, ByVal e As ToolClickEventArgs)

        Public ReadOnly Property ReportViewer As ReportView
        Public ReadOnly Property TableOfContents As New TableOfContentsPane
        Public Property TabTitleLength As Integer
        Public ReadOnly Property Toolbar As New ViewerToolbar

        Public Sub New()
            ReportViewer = New ReportView(Me)
            _area.Dock = DockStyle.Fill
            _area.AutoScroll = True
            _area.BackColor = Color.DimGray
            _strip.GripStyle = ToolStripGripStyle.Hidden
            Controls.Add(_area)
            Controls.Add(_strip)
            AddHandler _area.Paint, AddressOf Area_Paint
            AddHandler _area.Resize, Sub() RefreshView(False)
            Toolbar.Tools.Changed = AddressOf BuildStrip
            BuildStrip()
        End Sub

        ''' <summary>表示する帳票</summary>
        Public Property Document As DDDocument
            Get
                Return _document
            End Get
            Set(ByVal value As DDDocument)
                _document = value
                ReportViewer.CurrentPage = 0
            End Set
        End Property

        Friend ReadOnly Property PageCount As Integer
            Get
                Return If(_document Is Nothing, 0, _document.Pages.List.Count)
            End Get
        End Property

        ''' <summary>ツールの並びからツールバーを作り直す</summary>
        Private Sub BuildStrip()
            _strip.SuspendLayout()
            '前の項目は破棄する (残すと終了時にファイナライザが破棄して GDI+ の後始末後に落ちる)
            For i As Integer = _strip.Items.Count - 1 To 0 Step -1
                _strip.Items(i).Dispose()
            Next
            _strip.Items.Clear()
            _strip.Font = Toolbar.Font
            For Each t As Tool In Toolbar.Tools.List
                Dim item As ToolStripItem
                Select Case t.Kind
                    Case ToolKind.Separator
                        item = New ToolStripSeparator
                    Case ToolKind.ZoomBox
                        Dim cb As New ToolStripComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 70}
                        For Each z As Single In ZoomLevels
                            cb.Items.Add(CInt(z * 100) & "%")
                        Next
                        AddHandler cb.SelectedIndexChanged, Sub() If Not _showing Then SetZoom(CSng(cb.Text.TrimEnd("%"c)) / 100.0!)
                        item = cb
                    Case ToolKind.PageBox
                        'ページ番号欄 (一覧から選ぶか、番号を入れて Enter)
                        Dim tb As New ToolStripComboBox With {.DropDownStyle = ComboBoxStyle.DropDown, .Width = 50}
                        AddHandler tb.SelectedIndexChanged, Sub() If Not _showing Then ReportViewer.CurrentPage = tb.SelectedIndex
                        AddHandler tb.KeyDown, Sub(s, e)
                                                   Dim n As Integer
                                                   If e.KeyCode = Keys.Enter AndAlso Integer.TryParse(tb.Text, n) Then ReportViewer.CurrentPage = n - 1
                                               End Sub
                        item = tb
                    Case ToolKind.PageCount
                        item = New ToolStripLabel
                    Case Else
                        item = New ToolStripButton(t.Caption) With {.DisplayStyle = ToolStripItemDisplayStyle.Text}
                End Select
                item.Tag = t
                item.ToolTipText = If(t.ToolTip <> "", t.ToolTip, t.Caption)
                If t.Kind = ToolKind.Button Then AddHandler item.Click, AddressOf Tool_Click
                _strip.Items.Add(item)
            Next
            _strip.ResumeLayout()
            ShowState()
        End Sub

        Private Sub Tool_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim t As Tool = DirectCast(DirectCast(sender, ToolStripItem).Tag, Tool)
            RaiseEvent ToolClick(Me, New ToolClickEventArgs(t))
            Select Case t.Action
                Case ToolAction.Print : PrintPages()
                Case ToolAction.Find : FindText()
                Case ToolAction.SinglePage : ReportViewer.ViewType = ViewType.Normal
                Case ToolAction.MultiplePage : ReportViewer.ViewType = ViewType.MultiplePage
                Case ToolAction.Continuous : ReportViewer.ViewType = ViewType.Continuous
                Case ToolAction.ZoomOut : SetZoom(Array.FindLast(ZoomLevels, Function(z) z < _zoom - 0.001!))
                Case ToolAction.ZoomIn : SetZoom(Array.Find(ZoomLevels, Function(z) z > _zoom + 0.001!))
                Case ToolAction.PreviousPage : ReportViewer.CurrentPage -= StepPages()
                Case ToolAction.NextPage : ReportViewer.CurrentPage += StepPages()
            End Select
        End Sub

        ''' <summary>前後のページ送りの枚数 (複数ページ表示では 1 画面分)</summary>
        Private Function StepPages() As Integer
            If ReportViewer.ViewType = ViewType.MultiplePage Then Return ReportViewer.MultiplePageCols * ReportViewer.MultiplePageRows
            Return 1
        End Function

        ''' <summary>倍率を変える (複数ページ表示なら単一ページ表示にする)</summary>
        Private Sub SetZoom(ByVal zoom As Single)
            If zoom = 0 OrElse (zoom = _zoom AndAlso ReportViewer.ViewType <> ViewType.MultiplePage) Then Return
            _zoom = zoom
            If ReportViewer.ViewType = ViewType.MultiplePage Then ReportViewer.ViewType = ViewType.Normal Else RefreshView(True)
        End Sub

        ''' <summary>ページ番号欄、総ページ数、倍率欄を今の状態にする</summary>
        Private Sub ShowState()
            _showing = True
            For Each item As ToolStripItem In _strip.Items
                Select Case DirectCast(item.Tag, Tool).Kind
                    Case ToolKind.PageBox
                        Dim cb As ToolStripComboBox = DirectCast(item, ToolStripComboBox)
                        If cb.Items.Count <> PageCount Then
                            cb.Items.Clear()
                            For n As Integer = 1 To PageCount
                                cb.Items.Add(n.ToString())
                            Next
                        End If
                        cb.SelectedIndex = If(PageCount = 0, -1, ReportViewer.CurrentPage)
                    Case ToolKind.PageCount : item.Text = "/ " & PageCount
                    Case ToolKind.ZoomBox
                        Dim cb As ToolStripComboBox = DirectCast(item, ToolStripComboBox)
                        Dim i As Integer = cb.Items.IndexOf(CInt(Math.Round(_zoom * 100)) & "%")
                        If i >= 0 AndAlso cb.SelectedIndex <> i Then cb.SelectedIndex = i
                End Select
            Next
            _showing = False
        End Sub

        ''' <summary>表示を作り直す (toCurrent なら今のページへスクロール)</summary>
        Friend Sub RefreshView(ByVal toCurrent As Boolean)
            Dim total As Size = Size.Empty
            Dim cur As Rectangle = Rectangle.Empty
            For Each p As KeyValuePair(Of Integer, RectangleF) In PageRects()
                Dim r As Rectangle = Rectangle.Round(p.Value)
                total = New Size(Math.Max(total.Width, r.Right + Gap), Math.Max(total.Height, r.Bottom + Gap))
                If p.Key = ReportViewer.CurrentPage Then cur = r
            Next
            _area.AutoScrollMinSize = If(ReportViewer.ViewType = ViewType.MultiplePage, Size.Empty, total)
            If toCurrent Then _area.AutoScrollPosition = New Point(0, cur.Top - Gap)
            ShowState()
            _area.Invalidate()
        End Sub

        ''' <summary>表示するページとその位置 (ピクセル、スクロール前)</summary>
        Private Function PageRects() As List(Of KeyValuePair(Of Integer, RectangleF))
            Dim list As New List(Of KeyValuePair(Of Integer, RectangleF))
            If PageCount = 0 Then Return list
            Dim pages As List(Of ReportPage) = _document.Pages.List
            Dim dpi As Single = 96.0! * _zoom
            Select Case ReportViewer.ViewType
                Case ViewType.MultiplePage
                    Dim cols As Integer = ReportViewer.MultiplePageCols, rows As Integer = ReportViewer.MultiplePageRows
                    Dim cw As Single = Math.Max(10, (_area.ClientSize.Width - Gap * (cols + 1)) / cols)
                    Dim ch As Single = Math.Max(10, (_area.ClientSize.Height - Gap * (rows + 1)) / rows)
                    For i As Integer = 0 To cols * rows - 1
                        Dim n As Integer = ReportViewer.CurrentPage + i
                        If n >= pages.Count Then Exit For
                        Dim s As Single = Math.Min(cw / pages(n).Width, ch / pages(n).Height)
                        list.Add(New KeyValuePair(Of Integer, RectangleF)(n, New RectangleF(Gap + (i Mod cols) * (cw + Gap), Gap + (i \ cols) * (ch + Gap), pages(n).Width * s, pages(n).Height * s)))
                    Next
                Case ViewType.Continuous
                    Dim y As Single = Gap
                    For n As Integer = 0 To pages.Count - 1
                        list.Add(New KeyValuePair(Of Integer, RectangleF)(n, New RectangleF(Gap, y, pages(n).Width * dpi, pages(n).Height * dpi)))
                        y += pages(n).Height * dpi + Gap
                    Next
                Case Else
                    Dim n As Integer = ReportViewer.CurrentPage
                    list.Add(New KeyValuePair(Of Integer, RectangleF)(n, New RectangleF(Gap, Gap, pages(n).Width * dpi, pages(n).Height * dpi)))
            End Select
            Return list
        End Function

        Private Sub Area_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim pos As Point = _area.AutoScrollPosition
            For Each p As KeyValuePair(Of Integer, RectangleF) In PageRects()
                Dim r As RectangleF = p.Value
                r.Offset(pos.X, pos.Y)
                If Not r.IntersectsWith(e.ClipRectangle) Then Continue For
                Dim page As ReportPage = _document.Pages.List(p.Key)
                e.Graphics.FillRectangle(Brushes.Black, r.X + 3, r.Y + 3, r.Width, r.Height)
                '画面の解像度で描くと字送りが丸められて文字列が伸びるので、PDF と同じく ImageDpi の倍数で描いた画像を縮めて表示する
                Using bmp As Bitmap = PageRenderer.DrawBitmap(page, PageRenderer.ImageDpi * CInt(Math.Ceiling(r.Width / page.Width / PageRenderer.ImageDpi)))
                    e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                    e.Graphics.DrawImage(bmp, r)
                End Using
            Next
        End Sub

        ''' <summary>印刷ダイアログで選んだプリンタへ全ページを印刷する</summary>
        Private Sub PrintPages()
            If PageCount = 0 Then Return
            Using pd As Drawing.Printing.PrintDocument = NewPrintDocument(), dlg As New PrintDialog
                dlg.Document = pd
                dlg.UseEXDialog = True
                If dlg.ShowDialog(Me) = DialogResult.OK Then
                    Try
                        pd.Print()
                    Catch ex As Drawing.Printing.InvalidPrinterException
                        'プリンタが無いときは知らせて、帳票は開いたままにする
                        MessageBox.Show("印刷できませんでした。" & Environment.NewLine & "プリンタがインストールされていません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End Using
        End Sub

        ''' <summary>全ページを 1 枚ずつ (向きはページの縦横で) 描く印刷文書</summary>
        Friend Function NewPrintDocument() As Drawing.Printing.PrintDocument
            Dim pd As New Drawing.Printing.PrintDocument With {.DocumentName = _document.DocumentName}
            Dim n As Integer = 0
            AddHandler pd.BeginPrint, Sub() n = 0
            AddHandler pd.QueryPageSettings, Sub(s, e) e.PageSettings.Landscape = _document.Pages.List(n).Width > _document.Pages.List(n).Height
            AddHandler pd.PrintPage, Sub(s, e)
                                         e.Graphics.PageUnit = GraphicsUnit.Pixel
                                         e.Graphics.TranslateTransform(-e.PageSettings.HardMarginX * e.Graphics.DpiX / 100, -e.PageSettings.HardMarginY * e.Graphics.DpiY / 100)
                                         PageRenderer.Draw(e.Graphics, _document.Pages.List(n), e.Graphics.DpiX)
                                         n += 1
                                         e.HasMorePages = n < PageCount
                                     End Sub
            Return pd
        End Function

        ''' <summary>文字を含む次のページを探して表示する</summary>
        Private Sub FindText()
            _findText = InputBox("検索する文字列", "検索", _findText)
            If _findText = "" Then Return
            For k As Integer = 1 To PageCount
                Dim n As Integer = (ReportViewer.CurrentPage + k) Mod PageCount
                If _document.Pages.List(n).Items.Exists(Function(it) it.Text.Contains(_findText)) Then
                    ReportViewer.CurrentPage = n
                    Return
                End If
            Next
        End Sub

        ''' <summary>ちらつかない描画面</summary>
        Private Class PageArea
            Inherits Panel
            Public Sub New()
                DoubleBuffered = True
                ResizeRedraw = True
            End Sub
        End Class
    End Class

End Namespace
