Namespace My
Partial Friend Class MyApplication
    
    '引数定義
    Dim _Tmr As Timer                               ' 起動チェックタイマー
    ''' <summary>
    ''' Set before the failure message is shown, so a later tick cannot open a second message while
    ''' the first one is still up.
    ''' </summary>
    Dim _FlagMsg As Boolean                         ' メッセージフラグ

#Region "アプリケーションイベント"

    ''' <summary>
    ''' アプリケーション起動時イベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">StartupEventArgs</param>
    ''' <remarks></remarks>
    Private Sub MyApplication_Startup(ByVal sender As Object, _
        ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

        ' アプリケーション起動時、HASP情報チェック処理を実行する
        Dim FormGuid As String                          ' フォームGUID
        Dim frmTopHaspCheckNum As gshsck.FrmHsck        ' フォームクラス
        Dim Myasm As System.Reflection.Assembly
        Dim attGuid As System.Runtime.InteropServices.GuidAttribute

        ' The assembly must carry a GuidAttribute; without one attGuid is Nothing and reading
        ' Value throws.
        Myasm = System.Reflection.Assembly.GetExecutingAssembly
        attGuid = CType(Attribute.GetCustomAttribute(Myasm, GetType(System.Runtime.InteropServices.GuidAttribute)), System.Runtime.InteropServices.GuidAttribute)
        FormGuid = attGuid.Value

        frmTopHaspCheckNum = New gshsck.FrmHsck(FormGuid)
        ' The dialog is shown modelessly, so the database checks below run while it is still open.
        frmTopHaspCheckNum.Show()  'プログレスダイアログを表示

        Me._Tmr = New Timer
        ' 10000 ms means one tick 10 seconds after startup, which decides whether the check dialog
        ' is still alive.
        Me._Tmr.Interval = 10000       ' タイムアウトを設定
        AddHandler Me._Tmr.Tick, AddressOf CheckTmr_Tick
        Me._Tmr.Start()                ' タイマースタート


        ' EnsenSekou.mdbの有無を確認
        If System.IO.File.Exists(Cls.ClsDB.EnsenSekouMdbPath) = False Then
            ' The backup path is resolved against the program folder, not the current working
            ' directory.
            If System.IO.File.Exists(System.IO.Path.Combine(Cls.ClsDB.BackupDirPath, Cls.ClsDB.EnsenSekouMdbName)) Then
                Dim DgRslt = PLCMessage.Share.MSG_FileRestore(Cls.ClsDB.EnsenSekouMdbPath)
                ' Only Yes restores and only No cancels; any other answer falls through and
                ' startup goes on without restoring.
                If DgRslt = DialogResult.Yes Then
                    ' バックアップファイルをコピーする
                    Cls.ClsDB.MdbExistent(Cls.ClsDB.PLCDataDirPath, "EnsenSekou.mdb")
                ElseIf DgRslt = DialogResult.No Then
                    ' 処理を行わず終了
                    e.Cancel = True
                    ' Cancelling startup ends the application before the main form is created, and
                    ' the later databases are not checked.
                    Exit Sub
                End If
            Else
                ' データベース:{0}が見つからず起動できません。
                PLCMessage.Share.MSG_FileRestoreImpossible(Cls.ClsDB.EnsenSekouMdbPath)
                ' リストア処理を行わない場合、処理を終了する
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' PowerLine.mdbの有無を確認
        If System.IO.File.Exists(Cls.ClsDB.PowerLineMdbPath) = False Then
            ' The same rules as for EnsenSekou.mdb apply, and this check runs only after that one
            ' passed.
            If System.IO.File.Exists(System.IO.Path.Combine(Cls.ClsDB.BackupDirPath, Cls.ClsDB.PowerLineMdbName)) Then
                Dim DgRslt = PLCMessage.Share.MSG_FileRestore(Cls.ClsDB.PowerLineMdbPath)
                If DgRslt = DialogResult.Yes Then
                    ' バックアップファイルをコピーする
                    Cls.ClsDB.MdbExistent(Cls.ClsDB.PLCDataDirPath, "PowerLine.mdb")
                ElseIf DgRslt = DialogResult.No Then
                    ' 処理を行わず終了
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                ' データベース:{0}が見つからず起動できません。
                PLCMessage.Share.MSG_FileRestoreImpossible(Cls.ClsDB.PowerLineMdbPath)
                ' リストア処理を行わない場合、処理を終了する
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' Wire.mdbの有無を確認
        If System.IO.File.Exists(Cls.ClsDB.WireMdbPath) = False Then
            ' The same rules apply again; Wire.mdb is checked last.
            If System.IO.File.Exists(System.IO.Path.Combine(Cls.ClsDB.BackupDirPath, Cls.ClsDB.WireMdbName)) Then
                Dim DgRslt = PLCMessage.Share.MSG_FileRestore(Cls.ClsDB.WireMdbPath)
                If DgRslt = DialogResult.Yes Then
                    ' バックアップファイルをコピーする
                    Cls.ClsDB.MdbExistent(Cls.ClsDB.PLCDataDirPath, "Wire.mdb")
                ElseIf DgRslt = DialogResult.No Then
                    ' 処理を行わず終了
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                ' データベース:{0}が見つからず起動できません。
                PLCMessage.Share.MSG_FileRestoreImpossible(Cls.ClsDB.WireMdbPath)
                ' リストア処理を行わない場合、処理を終了する
                e.Cancel = True
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' 未処理の例外発生時処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">UnhandledExceptionEventArgs</param>
    ''' <remarks></remarks>
    Private Sub MyApplication_UnhandledException(ByVal sender As Object, _
        ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException

        ' Any failure while reporting is swallowed, so the handler cannot throw again.
        Try
            ' Each known type returns after its own message; only unmatched types reach the
            ' generic message at the end.
            If TypeOf e.Exception Is System.DivideByZeroException Then
                Gslsn08.Win.Forms.MessageBoxError.Show("除算エラー", _
                    "0での除算が行われました。", e)
                Return
            End If

            If TypeOf e.Exception Is System.IndexOutOfRangeException Then
                Gslsn08.Win.Forms.MessageBoxError.Show("境界外インデックスエラー", _
                    "境界外のインデック参照が行われました。", e)
                Return
            End If

            If TypeOf e.Exception Is System.InvalidCastException Then
                Gslsn08.Win.Forms.MessageBoxError.Show("変換エラー", _
                    "型の変換に失敗しました。", e)
                Return
            End If

            ' The three load failures first try HspErrMsg, so a gshsck load failure gets its EH
            ' code; any other file gets EDL01.
            If TypeOf e.Exception Is System.IO.FileNotFoundException Then
                ' HASPDLL、HASPLOGIN読込みエラー時
                If Me.HspErrMsg(e) = True Then
                    Return
                Else
                    Gslsn08.Win.Forms.MessageBoxError.Show("必要ファイルの読み込みエラー", _
                    "必要なファイルが見つからない為起動できませんでした。(EDL01)" & System.Environment.NewLine & _
                    "　プログラムを再インストールしてください。", e, True)
                    Return
                End If
            End If

            If TypeOf e.Exception Is System.IO.FileLoadException Then
                ' HASPDLL、HASPLOGIN読込みエラー時
                If Me.HspErrMsg(e) = True Then
                    Return
                Else
                    Gslsn08.Win.Forms.MessageBoxError.Show("必要ファイルの読み込みエラー", _
                    "必要なファイルが見つからない為起動できませんでした。(EDL01)" & System.Environment.NewLine & _
                    "　プログラムを再インストールしてください。", e, True)
                    Return
                End If
            End If

            If TypeOf e.Exception Is System.BadImageFormatException Then
                ' HASPDLL、HASPLOGIN読込みエラー時
                If Me.HspErrMsg(e) = True Then
                    Return
                Else
                    Gslsn08.Win.Forms.MessageBoxError.Show("必要ファイルの読み込みエラー", _
                    "必要なファイルが見つからない為起動できませんでした。(EDL01)" & System.Environment.NewLine & _
                    "　プログラムを再インストールしてください。", e, True)
                    Return
                End If
            End If

            ' This is the fallback for every other exception type, with an empty message text.
            Gslsn08.Win.Forms.MessageBoxError.Show("エラー", "", e)

        Catch ex As Exception
            ' 無視
        End Try

    End Sub

#End Region

#Region "プライベートプロシージャ"

    ''' <summary>
    ''' HASPキーエラー判定処理
    ''' </summary>
    ''' <param name="e">UnhandledExceptionEventArgs</param>
    ''' <remarks></remarks>
    Private Function HspErrMsg(ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) As Boolean

        'ファイル名を入れる
        Dim filename As String = ""
        ' The exception type maps to a code: EH001 for not found, EH002 for a load failure, EH003
        ' for a bad image.
        Dim hspEdlNo As String = ""

        If TypeOf e.Exception Is System.IO.FileNotFoundException Then
            filename = CType(e.Exception, System.IO.FileNotFoundException).FileName
            hspEdlNo = "EH001"

        ElseIf TypeOf e.Exception Is System.IO.FileLoadException Then
            filename = CType(e.Exception, System.IO.FileLoadException).FileName
            hspEdlNo = "EH002"

        ElseIf TypeOf e.Exception Is System.BadImageFormatException Then
            filename = CType(e.Exception, System.BadImageFormatException).FileName
            hspEdlNo = "EH003"
        End If

        ' FileName can be empty or Nothing; then nothing is shown and False sends the caller to
        ' its EDL01 message. The name match on gshsck is case-sensitive.
        If Not (String.IsNullOrEmpty(filename)) Then
            'HspDllが存在するか確認
            If filename.Contains("gshsck") Then
                'ファイルが無い場合
                Gslsn08.Win.Forms.MessageBoxCust.Show("必要なファイルが見つからない為起動できませんでした。(" & hspEdlNo & ")" & _
                System.Environment.NewLine & "　プログラムを再インストールしてください。", _
                  "必要ファイルが見つかりません。", _
                  System.Windows.Forms.MessageBoxButtons.OK, _
                  System.Windows.Forms.MessageBoxIcon.Warning)
                ' The application ends after this handler returns.
                e.ExitApplication = True
                Return True
            End If
        End If

        Return False


    End Function

    ''' <summary>
    ''' タイマータイマークリック処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckTmr_Tick(ByVal sender As Object, ByVal e As EventArgs)

        ' At the first tick, a missing or disposed check dialog counts as a failed start.
        If gshsck.FrmHsck.IstFrmHaspCheck Is Nothing OrElse gshsck.FrmHsck.IstFrmHaspCheck.IsDisposed Then
            If _FlagMsg = False Then
                _FlagMsg = True '処理中スタート
                Gslsn08.Win.Forms.MessageBoxCust.Show("起動に失敗しました。(EH004)", _
                                         "起動エラー", _
                                         System.Windows.Forms.MessageBoxButtons.OK, _
                                         System.Windows.Forms.MessageBoxIcon.Warning)
                ' The process ends at once with exit code 1, without the normal shutdown events.
                System.Environment.Exit(1)
                _FlagMsg = False '処理中終了
            End If
        Else
            ' The dialog is alive, so the check is done; stopping and disposing keeps it from
            ' repeating.
            Me._Tmr.Stop() ' タイマーストップ
            Me._Tmr.Dispose()
        End If
    End Sub


#End Region

End Class
End Namespace
