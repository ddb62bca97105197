'************************************************************************************
' Gslsn08.Win.Forms.Form_Cust の代替 (共通ライブラリの拡張フォーム)
' 呼び出し元が使うメンバーのみ: 最大・最小サイズの指定 (-1 は制限なし、*Width は幅を固定)。
'************************************************************************************
Namespace Gslsn08.Win.Forms

    ''' <summary>
    ''' 拡張フォーム
    ''' </summary>
    Public Class Form_Cust
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' 最大サイズ (-1 の辺は制限しない)
        ''' </summary>
        Public Property FormMaximumSize As Size = New Size(-1, -1)

        ''' <summary>
        ''' 最小サイズ (-1 の辺は制限しない)
        ''' </summary>
        Public Property FormMinimumSize As Size = New Size(-1, -1)

        ''' <summary>
        ''' True: 最大幅を表示時の幅に固定する
        ''' </summary>
        Public Property FormMaxWidth As Boolean

        ''' <summary>
        ''' True: 最小幅を表示時の幅に固定する
        ''' </summary>
        Public Property FormMinWidth As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' 表示時に最大・最小サイズを設定する (Form の MaximumSize/MinimumSize では 0 が制限なし)
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Me.MaximumSize = New Size(If(FormMaxWidth, Me.Width, Math.Max(FormMaximumSize.Width, 0)), Math.Max(FormMaximumSize.Height, 0))
            Me.MinimumSize = New Size(If(FormMinWidth, Me.Width, Math.Max(FormMinimumSize.Width, 0)), Math.Max(FormMinimumSize.Height, 0))
            MyBase.OnLoad(e)
        End Sub

    End Class

End Namespace
