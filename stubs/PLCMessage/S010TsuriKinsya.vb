'************************************************************************************
' PLCMessage.S010TsuriKinsya の代替 (メッセージ表示ライブラリの吊金車延線計算専用メッセージ)
' 呼び出し元 (TsuriKinsya の FrmRMain, FrmRSub) が使うメンバーのみ。
'************************************************************************************

''' <summary>
''' 吊金車による延線施工設計計算 専用メッセージ
''' </summary>
Public NotInheritable Class S010TsuriKinsya

    Private Sub New()
    End Sub

    ''' <summary>
    ''' 初期張力を計算できなかった (支持線張力増加率・最大支持点張力の入力不足)
    ''' </summary>
    Public Shared Function MSG_InitialTensionCalcError() As DialogResult
        Return MessageBox.Show("初期張力を計算できませんでした。" & Environment.NewLine & _
                               "支持線の入力値を確認してください。", "計算エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' 水平張力を計算できなかった
    ''' </summary>
    Public Shared Function MSG_HorizontalTensionCalcError() As DialogResult
        Return MessageBox.Show("水平張力を計算できませんでした。" & Environment.NewLine & _
                               "入力値を確認してください。", "計算エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' 障害物との接触検討の結果、印刷できない
    ''' </summary>
    Public Shared Function MSG_CollisionWithObstacle() As DialogResult
        Return MessageBox.Show("障害物との接触検討の結果を確認してください。" & Environment.NewLine & _
                               "この計算結果は印刷できません。", "障害物との接触", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' 別の線路のファイルを開いたため、縦断データ (c, δ) は読み込まなかった
    ''' </summary>
    Public Shared Function MSG_OpenFileOtherLine() As DialogResult
        Return MessageBox.Show("ファイルを読み込みました。" & Environment.NewLine & _
                               "ファイルの線路が現在の線路と異なるため、c(m)・δ(m)は読み込んでいません。", "読み込み完了", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

End Class
