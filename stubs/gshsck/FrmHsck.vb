'************************************************************************************
' gshsck.FrmHsck の代替 (HASPハードウェアキーによるライセンス確認)
' この環境には HASP キーもドライバーも無いため、この代替は常にキーなしとして起動を拒否する。
' 表示されるとキーが見つからない旨を表示して自らを閉じる。閉じられた (破棄された) 確認画面は
' TsuriKinsya の MyApplication が 10 秒後のタイマーで検出し、EH004 で終了させる。
' 起動引数・設定・フラグ・ファイル・環境変数のいずれでも確認を通過させる手段は無い。
'************************************************************************************

''' <summary>
''' HASPキー確認画面
''' </summary>
Public Class FrmHsck
    Inherits Form

    Private Shared _IstFrmHaspCheck As FrmHsck

    Private ReadOnly _FormGuid As String

    ''' <summary>
    ''' 最後に生成されたHASPキー確認画面
    ''' </summary>
    Public Shared ReadOnly Property IstFrmHaspCheck As FrmHsck
        Get
            Return _IstFrmHaspCheck
        End Get
    End Property

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="formGuid">確認するプログラムのGUID</param>
    Public Sub New(ByVal formGuid As String)
        _FormGuid = formGuid

        Me.Text = "HASPキー確認"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(360, 100)

        Dim lblMessage As New Label
        lblMessage.Dock = DockStyle.Fill
        lblMessage.TextAlign = ContentAlignment.MiddleCenter
        lblMessage.Text = "HASPキーを確認しています…"
        Me.Controls.Add(lblMessage)

        ' 生成した時点で確認画面として登録する
        _IstFrmHaspCheck = Me
    End Sub

    ''' <summary>
    ''' 表示時にキーを確認する。この代替にはキーを読む手段が無く、キーは常に見つからない
    ''' </summary>
    ''' <remarks>
    ''' 先に自らを閉じてからメッセージを表示する。メッセージを開いたままにしても、
    ''' 確認画面が 10 秒後の判定まで生き残ることはない。メッセージはメッセージループに
    ''' 入ってから (後から表示される画面の上に) 表示する。
    ''' </remarks>
    Private Sub FrmHsck_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        Dim msg As String = "HASPキーが見つかりません。" & Environment.NewLine & _
                            "プログラムを起動できません。" & Environment.NewLine & _
                            "(" & _FormGuid & ")"
        Me.Close()

        Dim tmrMsg As New Timer
        tmrMsg.Interval = 1
        AddHandler tmrMsg.Tick, Sub()
                                    tmrMsg.Stop()
                                    tmrMsg.Dispose()
                                    MessageBox.Show(msg, "HASPキー確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End Sub
        tmrMsg.Start()
    End Sub

End Class
