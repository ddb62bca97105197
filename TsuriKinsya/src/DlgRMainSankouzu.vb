''' <summary>
''' A dialog with a tab control that opens on the tab index given to its constructor and publishes
''' its latest instance through a shared property.
''' </summary>
Public Class DlgRMainSankouzu
    ''' <summary>
    ''' Overwritten by each constructor call, so it refers to the most recently created dialog.
    ''' </summary>
    Private Shared _IstDlgSankouzu As DlgRMainSankouzu    '参考図インスタンス

    ''' <summary>
    ''' 参考図インスタンスを返す
    ''' </summary>
    ''' <returns>参考図インスタンス</returns>
    Public Shared ReadOnly Property IstDlgSankouzu() As DlgRMainSankouzu
        Get
            Return _IstDlgSankouzu
        End Get
    End Property
    ''' <summary>
    ''' 選択タブ
    ''' </summary>
    Public Property SelectedChangeTab() As Integer
        Get
            Return tclSankouzu.SelectedIndex
        End Get
        Set(ByVal value As Integer)
            ' Only indexes 0, 1 and 2 are applied, so a value such as 5 is ignored and the current
            ' tab stays selected; the constructor assigns its index without this filter.
            Select Case value
                Case 0, 1, 2
                    tclSankouzu.SelectedIndex = value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' ダイアログコンストラク
    ''' </summary>
    Public Sub New(ByVal tabIndex As Integer)
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

		' InitializeComponent() 呼び出しの後で初期化を追加します。
		_IstDlgSankouzu = Me

        'Tab位置合わせ
        tclSankouzu.SelectedIndex = tabIndex
    End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub
End Class
