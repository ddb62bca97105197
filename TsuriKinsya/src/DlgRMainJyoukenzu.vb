' Dialog form that stores each newly constructed instance in a shared field, so other code can
' reach the latest one through the read-only property.
Option Strict On
Option Explicit On

''' <summary>縦断条件図画面</summary>
Public Class DlgRMainJyoukenzu
    ''' <summary>一意インスタンス</summary>
    Private Shared _IstDlgJyoukenzu As DlgRMainJyoukenzu

#Region "プロパティ    "
    ''' <summary>一意インスタンス参照プロパティ</summary>
    Public Shared ReadOnly Property IstDlgJyoukenzu() As DlgRMainJyoukenzu
        Get
            ' Returns Nothing until the first construction; each later construction replaces the
            ' stored reference.
            Return _IstDlgJyoukenzu
        End Get
    End Property
#End Region

#Region "初期化    "
    ''' <summary>コンストラクタ</summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstDlgJyoukenzu = Me
    End Sub
#End Region

#Region "ボタン    "
    ''' <summary>閉じるボタン押下処理</summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The shared field is not cleared here.
        Me.Close()
    End Sub
#End Region

End Class
