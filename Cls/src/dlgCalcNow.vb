''' <summary>
''' 計算中画面
''' </summary>
''' <remarks>計算の間、呼出し元の上に表示する(モードレス)。閉じるのは呼出し元の Dispose。</remarks>
Public Class dlgCalcNow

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
    End Sub
#End Region

End Class
