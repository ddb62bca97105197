''' <summary>
''' 帳票生成中画面
''' </summary>
''' <remarks>
''' 連続径間の帳票を生成する間、呼出し元の上に表示する(モードレス)。
''' 各帳票はコンストラクタで IstDialogWait を取得し、状態数(MaxJyoutaiCount)と処理中の状態(NowCount)を渡す。
''' </remarks>
Public Class dlgWait

    ''' <summary>一意インスタンス</summary>
    Private Shared _IstDialogWait As dlgWait

#Region "プロパティ"
    ''' <summary>一意インスタンス参照プロパティ(最後に生成したもの)</summary>
    Public Shared ReadOnly Property IstDialogWait() As dlgWait
        Get
            ' Holds whichever instance was constructed last, and is Nothing before any has been
            ' made.
            Return _IstDialogWait
        End Get
    End Property

    ''' <summary>処理中の内容</summary>
    Public Property FreeText() As String
        Get
            Return lblFreeText.Text
        End Get
        Set(ByVal value As String)
            lblFreeText.Text = value
            ' Refresh repaints immediately, so the text appears even while the caller keeps the
            ' thread busy.
            lblFreeText.Refresh()
        End Set
    End Property

    ''' <summary>状態数(進捗の最大値)</summary>
    Public Property MaxJyoutaiCount() As Integer
        Get
            Return prbJyoutai.Maximum
        End Get
        Set(ByVal value As Integer)
            ' Value is reset before Maximum changes, so each new run starts with an empty bar.
            prbJyoutai.Value = 0
            prbJyoutai.Maximum = value
            prbJyoutai.Refresh()
        End Set
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="owner">呼出し元の画面</param>
    Public Sub New(ByVal owner As Form)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Owner = owner
        Me.Icon = ClsMy.MyIcon
        '呼出し元の中央に表示
        Me.Location = New Point(owner.Left + (owner.Width - Me.Width) \ 2, owner.Top + (owner.Height - Me.Height) \ 2)
        ' Registering here lets each report find the dialog through IstDialogWait without being
        ' passed a reference.
        _IstDialogWait = Me
    End Sub
#End Region

#Region "進捗"
    ''' <summary>
    ''' 処理中の状態を表示する
    ''' </summary>
    ''' <param name="count">処理中の状態(1 から MaxJyoutaiCount)</param>
    Public Sub NowCount(ByVal count As Integer)
        ' ProgressBar rejects a value outside Minimum to Maximum, so count must stay within 0 to
        ' MaxJyoutaiCount.
        prbJyoutai.Value = count
        prbJyoutai.Refresh()
    End Sub
#End Region

End Class
