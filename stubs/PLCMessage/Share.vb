'************************************************************************************
' PLCMessage.Share の代替 (メッセージ表示ライブラリの共通メッセージ)
' 呼び出し元 (Cls, TsuriKinsya) が使うメンバーのみ。各メッセージを MessageBox で表示し、
' 押されたボタンを返す。
'************************************************************************************

''' <summary>
''' 共通メッセージ
''' </summary>
Public NotInheritable Class Share

    Private Sub New()
    End Sub

#Region " 確認 "

    ''' <summary>
    ''' 全クリア確認 (はい/いいえ)
    ''' </summary>
    Public Shared Function MSG_AllInputClear() As DialogResult
        Return MessageBox.Show("入力値をすべてクリアしてよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    End Function

    ''' <summary>
    ''' メインメニューに戻る確認 (はい/いいえ)
    ''' </summary>
    Public Shared Function MSG_GoBackMainMenu() As DialogResult
        Return MessageBox.Show("メインメニューに戻ります。よろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    End Function

    ''' <summary>
    ''' プログラム終了確認 (はい/いいえ)
    ''' </summary>
    Public Shared Function MSG_ProgramExit() As DialogResult
        Return MessageBox.Show("プログラムを終了します。よろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    End Function

    ''' <summary>
    ''' 単位系変更確認 (はい:変更する/いいえ:元の単位系に戻す/キャンセル:何もしない)
    ''' </summary>
    ''' <param name="msg">変更先の単位系 ("SI単位系 [ kN ]" 等)</param>
    Public Shared Function MSG_TaniChanging(ByVal msg As String) As DialogResult
        Return MessageBox.Show(String.Format("単位系を{0}に変更します。よろしいですか？", msg), "単位系の変更", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
    End Function

    ''' <summary>
    ''' データベースをバックアップから復元するか確認 (はい:復元する/いいえ:起動を中止する)
    ''' </summary>
    ''' <param name="path">見つからないデータベースのパス</param>
    Public Shared Function MSG_FileRestore(ByVal path As String) As DialogResult
        Return MessageBox.Show(String.Format("データベース:{0}が見つかりません。" & Environment.NewLine & _
                                             "バックアップから復元しますか？" & Environment.NewLine & _
                                             "([いいえ]を選択すると起動を中止します。)", path), _
                               "データベースの復元", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    End Function

#End Region

#Region " データベース "

    ''' <summary>
    ''' データベースが無く、復元もできない
    ''' </summary>
    ''' <param name="path">見つからないデータベースのパス</param>
    Public Shared Function MSG_FileRestoreImpossible(ByVal path As String) As DialogResult
        Return MessageBox.Show(String.Format("データベース:{0}が見つからず起動できません。", path), "起動エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' データベースの読み込み失敗
    ''' </summary>
    Public Shared Function MSG_DBAccessMiss() As DialogResult
        Return MessageBox.Show("データベースの読み込みに失敗しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' ワイヤロープのデータが無い
    ''' </summary>
    Public Shared Function MSG_WireDataNotFound() As DialogResult
        Return MessageBox.Show("ワイヤロープのデータが登録されていないため計算できません。" & Environment.NewLine & _
                               "マスター保守でデータを登録してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' 電力線のデータが無い
    ''' </summary>
    Public Shared Function MSG_PowerLineDataNotFound() As DialogResult
        Return MessageBox.Show("電力線のデータが登録されていないため計算できません。" & Environment.NewLine & _
                               "マスター保守でデータを登録してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' ワイヤロープの断面積が0
    ''' </summary>
    Public Shared Function MSG_WireRopeDanmensekiIsZero() As DialogResult
        Return MessageBox.Show("ワイヤロープの断面積が0のため計算できません。" & Environment.NewLine & _
                               "マスターデータを確認してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' ワイヤロープの単位重量が0
    ''' </summary>
    Public Shared Function MSG_WireRopeTaniWeightIsZero() As DialogResult
        Return MessageBox.Show("ワイヤロープの単位重量が0のため計算できません。" & Environment.NewLine & _
                               "マスターデータを確認してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' 電力線の断面積が0
    ''' </summary>
    Public Shared Function MSG_PowerLineDanmensekiIsZero() As DialogResult
        Return MessageBox.Show("電力線の断面積が0のため計算できません。" & Environment.NewLine & _
                               "マスターデータを確認してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' 電力線の単位重量が0
    ''' </summary>
    Public Shared Function MSG_PowerLineTaniWeightIsZero() As DialogResult
        Return MessageBox.Show("電力線の単位重量が0のため計算できません。" & Environment.NewLine & _
                               "マスターデータを確認してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

#End Region

#Region " ファイル "

    ''' <summary>
    ''' ファイル保存完了
    ''' </summary>
    ''' <param name="fileName">保存したファイル名</param>
    Public Shared Function MSG_FileSaveOK(ByVal fileName As String) As DialogResult
        Return MessageBox.Show(String.Format("ファイルを保存しました。" & Environment.NewLine & "{0}", fileName), "保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    ''' <summary>
    ''' ファイル保存失敗
    ''' </summary>
    Public Shared Function MSG_FileSaveNotOK() As DialogResult
        Return MessageBox.Show("ファイルを保存できませんでした。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' ファイル読み込み完了
    ''' </summary>
    Public Shared Function MSG_FileOpenOK() As DialogResult
        Return MessageBox.Show("ファイルを読み込みました。", "読み込み完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Function

    ''' <summary>
    ''' ファイルの内容を画面に反映できなかった
    ''' </summary>
    Public Shared Function MSG_FileOpenNotOK() As DialogResult
        Return MessageBox.Show("ファイルを読み込めませんでした。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' 別の種類のファイルを開いた
    ''' </summary>
    ''' <param name="kind">開けるファイルの種類 ("吊金車単独径間" 等)</param>
    Public Shared Function MSG_FileOpenNotType(ByVal kind As String) As DialogResult
        Return MessageBox.Show(String.Format("選択されたファイルは{0}のファイルではありません。", kind), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' ファイルが壊れている
    ''' </summary>
    Public Shared Function MSG_DamageFileOpen() As DialogResult
        Return MessageBox.Show("ファイルが壊れているため開けません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

#End Region

#Region " 入力 "

    ''' <summary>
    ''' 未入力項目がある
    ''' </summary>
    ''' <param name="name2">項目名</param>
    Public Shared Function MSG_NoInput(ByVal name2 As String) As DialogResult
        Return MessageBox.Show(String.Format("{0}が入力されていません。", name2), "入力チェック", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' 未選択項目がある
    ''' </summary>
    ''' <param name="name2">項目名</param>
    Public Shared Function MSG_NoSelect(ByVal name2 As String) As DialogResult
        Return MessageBox.Show(String.Format("{0}が選択されていません。", name2), "入力チェック", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' 前提となる項目が未入力
    ''' </summary>
    ''' <param name="item">先に入力する項目名 ("c(m)" 等)</param>
    Public Shared Function MSG_PreconditionNoInput(ByVal item As String) As DialogResult
        Return MessageBox.Show(String.Format("先に{0}を入力してください。", item), "入力チェック", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Function

#End Region

End Class
