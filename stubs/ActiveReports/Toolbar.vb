' ActiveReports 3 の代替: DataDynamics.ActiveReports.Toolbar (ビューアのツールバーとツール) の代わり。
Namespace DataDynamics.ActiveReports.Toolbar

    ''' <summary>ボタンの表示</summary>
    Public Enum ButtonStyle
        Icon = 0
        Text = 1
        TextAndIcon = 2
    End Enum

    ''' <summary>ツールの種類 (ビューアが表示と既定の動作を決める)</summary>
    Friend Enum ToolKind
        Button
        Separator
        ZoomBox
        PageBox
        PageCount
    End Enum

    ''' <summary>ビューアの既定の動作 (None はクリックの通知だけ)</summary>
    Friend Enum ToolAction
        None
        Print
        Find
        SinglePage
        MultiplePage
        Continuous
        ZoomOut
        ZoomIn
        PreviousPage
        NextPage
    End Enum

    ''' <summary>
    ''' ツールバーの 1 項目
    ''' </summary>
    Public Class Tool
        Private _caption As String = ""
        Private _toolTip As String = ""
        Friend Kind As ToolKind = ToolKind.Button
        Friend Action As ToolAction = ToolAction.None
        Friend Owner As ToolsCollection

        Public Property Id As Integer

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ボタン (利用側が足すもの)
    ''' </summary>
    Public Class Button
        Inherits Tool
        ''' <summary>
        ''' ImageIndex and ButtonStyle are only stored here: this stub's viewer draws every button
        ''' as caption text alone, whereas the library's toolbar shows the icon from its image list,
        ''' the text, or both, as ButtonStyle asks.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property ButtonStyle As ButtonStyle = ButtonStyle.Icon
    End Class

    ''' <summary>
    ''' ツールの並び。変わるとビューアがツールバーを作り直す。
    ''' </summary>
    Public Class ToolsCollection
        Friend ReadOnly List As New List(Of Tool)
        Friend Changed As Action

        Public Sub Insert(ByVal index As Integer, ByVal tool As Tool)
            tool.Owner = Me
            List.Insert(index, tool)
            OnChanged()
        End Sub

        Public Sub RemoveAt(ByVal index As Integer)
            List.RemoveAt(index)
            OnChanged()
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Tool
            Get
                Return List(index)
            End Get
        End Property

        Friend Sub Add(ByVal caption As String, ByVal kind As ToolKind, ByVal action As ToolAction)
            List.Add(New Tool With {.Caption = caption, .Kind = kind, .Action = action, .Owner = Me, .Id = List.Count})
        End Sub

        Friend Sub OnChanged()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    ''' <summary>
    ''' ToolClick の引数
    ''' </summary>
    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tool As Tool

        Friend Sub New(ByVal tool As Tool)
            Me.Tool = tool
        End Sub
    End Class

    ''' <summary>
    ''' ビューアのツールバー (文字の書体とツールの並び)
    ''' </summary>
    Public Class ViewerToolbar
        Private _font As Font = SystemFonts.DefaultFont
        Public ReadOnly Property Tools As New ToolsCollection

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                Tools.OnChanged()
            End Set
        End Property

        ''' <summary>既定のツール 24 個 (この並びを利用側が番号で削除・変更する)</summary>
        Friend Sub New()
            With Tools
                .Add("目次", ToolKind.Button, ToolAction.None)              '0
                .Add("倍率設定", ToolKind.Button, ToolAction.None)          '1
                .Add("印刷", ToolKind.Button, ToolAction.Print)             '2
                .Add("", ToolKind.Separator, ToolAction.None)               '3
                .Add("見開き", ToolKind.Button, ToolAction.MultiplePage)    '4
                .Add("連続", ToolKind.Button, ToolAction.Continuous)        '5
                .Add("検索", ToolKind.Button, ToolAction.Find)              '6
                .Add("", ToolKind.Separator, ToolAction.None)               '7
                .Add("単一", ToolKind.Button, ToolAction.SinglePage)        '8
                .Add("複数", ToolKind.Button, ToolAction.MultiplePage)      '9
                .Add("連続", ToolKind.Button, ToolAction.Continuous)        '10
                .Add("", ToolKind.Separator, ToolAction.None)               '11
                .Add("縮小", ToolKind.Button, ToolAction.ZoomOut)           '12
                .Add("拡大", ToolKind.Button, ToolAction.ZoomIn)            '13
                .Add("", ToolKind.ZoomBox, ToolAction.None)                 '14
                .Add("", ToolKind.Separator, ToolAction.None)               '15
                .Add("前", ToolKind.Button, ToolAction.PreviousPage)        '16
                .Add("次", ToolKind.Button, ToolAction.NextPage)            '17
                .Add("", ToolKind.PageBox, ToolAction.None)                 '18
                .Add("", ToolKind.PageCount, ToolAction.None)               '19
                .Add("", ToolKind.Separator, ToolAction.None)               '20
                .Add("検索設定", ToolKind.Button, ToolAction.None)          '21
                .Add("すべて検索", ToolKind.Button, ToolAction.None)        '22
                .Add("アウトライン", ToolKind.Button, ToolAction.None)      '23
            End With
        End Sub
    End Class

End Namespace
