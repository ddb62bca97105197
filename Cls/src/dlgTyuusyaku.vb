''' <summary>
''' 注釈入力画面
''' </summary>
''' <remarks>単独径間の印刷の前に、帳票に印刷する注釈を入力する。</remarks>
Public Class dlgTyuusyaku

#Region "プロパティ"
    ''' <summary>入力された注釈</summary>
    Public ReadOnly Property Chusyaku() As String
        Get
            Return txtChusyaku.Text
        End Get
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Icon = ClsMy.MyIcon
    End Sub
#End Region

End Class
