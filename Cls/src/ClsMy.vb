''' <summary>
''' システム共有値を保持するクラス
''' </summary>
Public Class ClsMy
    ''' <summary>
    ''' With a private constructor and only Shared members, every value here is shared across the
    ''' whole application.
    ''' </summary>
    Private Sub New()
    End Sub
    ''' <summary>
    ''' Starts False and changes only through AppLoadExit; this class never reads it itself.
    ''' </summary>
    Private Shared _AppLoadExit As Boolean = False
    ''' <summary>
    ''' Loaded from resources when the Shared fields are first initialized. The setter replaces the
    ''' instance for every later reader and does not dispose the old one.
    ''' </summary>
    Private Shared _icon As Icon = My.Resources.icon
    Private Shared _verGif As Drawing.Bitmap = My.Resources.Ver_GIF
    Public Shared Property AppLoadExit() As Boolean
        Get
            Return _AppLoadExit
        End Get
        Set(ByVal value As Boolean)
            _AppLoadExit = value
        End Set
    End Property
    ''' <summary>システム共有のIconオブジェクト</summary>
    Public Shared Property MyIcon() As Icon
        Get
            Return _icon
        End Get
        Set(ByVal value As Icon)
            _icon = value
        End Set
    End Property
    'ContactVersonUpの表示ボタンの画像
    Public Shared Property MyVerGif() As Drawing.Bitmap
        Get
            Return _verGif
        End Get
        Set(ByVal value As Drawing.Bitmap)
            _verGif = value
        End Set
    End Property

    'ContactVersonUpのデータグリッドラベルなどに使用している
    ''' <summary>フォントオブジェクト</summary>
    Public Shared ReadOnly Property BekijyouFont() As Drawing.Font
        Get
            ' Each read creates a new Font, so callers get separate objects and nothing here
            ' disposes them.
            Return New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        End Get
    End Property

    '小数点以下フォーマットの解除
    Public Shared Sub NotFormatString(ByVal ctrl As Control)
        Dim val As Double
        ' AndAlso stops at the first False test, so DirectCast runs only after TypeOf has
        ' confirmed a TextBox. Read-only boxes, empty text and text that Double.TryParse rejects
        ' are left unchanged.
        If (TypeOf ctrl Is TextBox) AndAlso _
           (Not String.IsNullOrEmpty(ctrl.Text)) AndAlso _
           Double.TryParse(ctrl.Text, val) AndAlso _
           (Not DirectCast(ctrl, TextBox).ReadOnly) Then
            ' Rewrites the text in Double's default format. For example, under a culture with a
            ' period decimal separator, "12.500" parses to 12.5 and comes back as "12.5", dropping
            ' the trailing zeros.
            ctrl.Text = val.ToString
        End If
    End Sub

End Class
