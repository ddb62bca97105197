' Saves a continuous-span study to a .trk file and reopens it, first on the same 4-span line and
' then on the 22-span line. ContinuousSpanTests.OpenRMain is called twice in turn. The first call
' fills the screen, saves, clears, reopens and opens both diagram dialogs; the second call opens
' the same file on another line. Values and Grid flatten the screen into pipe-joined strings, so
' each checkpoint becomes one entry in got and the whole run is compared as a single list. Watch
' answers and records every message box, and the last asserts check that text in order.
Imports TsuriKinsya

''' <summary>
''' 連続径間のファイル: FrmTop → FrmRMain 保存(.trk) → 全ての入力値のクリア → 開く、別の線路で開く。条件図・参考図
''' </summary>
Public Class ContinuousFileTests

    ''' <summary>確かめる入力欄(延線時)</summary>
    Private Shared ReadOnly Inputs As String() = {"cmbENS02_Shiji", "cmbENS02_Tsuke", "txtENS02_TsukeIniTension", "txtENS03_TsuriSpace", "txtENS03_MaxShijiTenTension"}

    ''' <summary>状態タブの番号と入力欄を「|」でつないで読む</summary>
    Private Shared Function Values(ByVal frm As FrmRMain) As String
        ' The selected state tab index comes first, followed by the Text of each Inputs control in
        ' array order. After reopening, for example, this gives
        ' "1|GSW90[mm²]|ACSR160[mm²]|300|20|3000".
        Return Fld(Of TabControl)(frm, "tclJyoutaiSettei").SelectedIndex & "|" & String.Join("|", Inputs.Select(Function(n) Fld(Of Control)(frm, n).Text))
    End Function

    ''' <summary>設計条件1の各径間の c(m)/δ(m) を「|」でつないで読む</summary>
    Private Shared Function Grid(ByVal frm As FrmRMain) As String
        ' Each row of dgvS01 gives one "c/δ" pair, in row order. Read-only rows show "0.0/0.0",
        ' and an editable row that has been cleared shows "/", as the first expected entry shows.
        Return String.Join("|", Fld(Of DataGridView)(frm, "dgvS01").Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("c(m)").Value.ToString & "/" & r.Cells("δ(m)").Value.ToString))
    End Function

    ''' <summary>
    ''' 4径間の線路で延線時を入れて保存し、全クリアして展開時タブにしてから開くと、延線時タブ・入力欄・c(m)/δ(m) が戻る
    ''' (支持線は開いたファイルの行を「種別サイズ[mm²]」で示す)。同じ画面で条件図と参考図(延線時のページ)が開き、閉じるで閉じる。
    ''' 同じファイルを22径間の線路で開くと入力欄は読むが c(m)/δ(m) は読まず、別の線路のメッセージが出る。
    ''' </summary>
    <Fact>
    Public Sub 保存したファイルを開くと入力が戻り別の線路では縦断データを読まない()
        ' got receives one string per checkpoint inside the screen callbacks; messages is filled
        ' only after both studies have run, from the Watch's record.
        Dim got As New List(Of String), messages As New List(Of String)
        ' Holds the 22-span grid as it was before the file is opened, so the check after opening
        ' can tell whether the file changed it.
        Dim other As String = Nothing
        Ui.Run(Sub(top)
                   Dim file As String = IO.Path.Combine(Environment.CurrentDirectory, "連続径間.trk")
                   ' Removes any file left by an earlier run, so the later open can only succeed
                   ' with what this run saves; File.Delete does not throw when the file is absent.
                   IO.File.Delete(file)
                   Using w As New Watch
                       ContinuousSpanTests.OpenRMain(top, 0, Sub(frm)
                                                                 ' Selects CGS and empties the Watch's messages, so
                                                                 ' the save notice is messages(0) and the unit
                                                                 ' confirmation is not recorded.
                                                                 ContinuousSpanTests.SetUnit(frm, w, False)
                                                                 ContinuousSpanTests.FillGrid(frm, "30.0", "5.0")
                                                                 ' Fills the stringing state (tab 1) without a
                                                                 ' connecting rope; these values are the ones the
                                                                 ' second expected entry should restore.
                                                                 ContinuousSpanTests.FillEnsen(frm, 1)
                                                                 ' Ui.AnswerFile is given the path just before each
                                                                 ' button that asks for a file.
                                                                 Ui.AnswerFile(file)
                                                                 Fld(Of Button)(frm, "btnFileSave").PerformClick()
                                                                 ' The all-clear asks for confirmation, which the
                                                                 ' Watch answers Yes; this gives the first message
                                                                 ' after the save notice.
                                                                 Fld(Of ToolStripMenuItem)(frm, "tspAllClear").PerformClick()
                                                                 ' Moves to tab 0 after clearing, so a tab index of 1
                                                                 ' after opening can only have come from the file.
                                                                 Fld(Of TabControl)(frm, "tclJyoutaiSettei").SelectedIndex = 0
                                                                 got.Add(Values(frm) & "|" & Grid(frm))
                                                                 Ui.AnswerFile(file)
                                                                 Fld(Of Button)(frm, "btnFileOpen").PerformClick()
                                                                 ' Second checkpoint: the tab index, the inputs and
                                                                 ' the editable rows' c(m)/δ(m) should all match what
                                                                 ' was saved.
                                                                 got.Add(Values(frm) & "|" & Grid(frm))
                                                                 ' 条件図・参考図はモードレスで開き、閉じるで破棄される
                                                                 Fld(Of Button)(frm, "btnJyoukenZu01").PerformClick()
                                                                 Fld(Of Button)(frm, "btnSankouzu01").PerformClick()
                                                                 ' Both dialogs are read back through their shared
                                                                 ' instance properties. SelectedChangeTab is expected
                                                                 ' to be 1, meaning the reference diagram opened on
                                                                 ' the stringing page.
                                                                 Dim j As Form = DlgRMainJyoukenzu.IstDlgJyoukenzu, s As DlgRMainSankouzu = DlgRMainSankouzu.IstDlgSankouzu
                                                                 got.Add(j.Visible & "|" & s.Visible & "|" & s.SelectedChangeTab)
                                                                 Fld(Of Button)(j, "btnClose").PerformClick()
                                                                 Fld(Of Button)(s, "btnClose").PerformClick()
                                                                 ' True|True is expected here, because a form shown
                                                                 ' modelessly is disposed when it is closed.
                                                                 got.Add(j.IsDisposed & "|" & s.IsDisposed)
                                                                 ' Returning to the main menu asks for confirmation,
                                                                 ' so the Watch records "メインメニューに戻ります。よろしいですか？" and
                                                                 ' the first study ends.
                                                                 Fld(Of Button)(frm, "btnGoBackMainMenu").PerformClick()
                                                             End Sub)
                       ContinuousSpanTests.OpenRMain(top, 1, Sub(frm)
                                                                 other = Grid(frm)
                                                                 Ui.AnswerFile(file)
                                                                 Fld(Of Button)(frm, "btnFileOpen").PerformClick()
                                                                 got.Add(Values(frm))
                                                                 ' When the grid is unchanged, a fixed marker is
                                                                 ' recorded instead of the long 22-row string, so the
                                                                 ' expected list stays short.
                                                                 got.Add(If(Grid(frm) = other, "c(m)/δ(m) そのまま", Grid(frm)))
                                                             End Sub)
                       ' Line breaks are turned into "/", so a two-line message compares as one
                       ' string, as in the last expected message.
                       messages.AddRange(w.Messages.Select(Function(m) m.Replace(Environment.NewLine, "/")))
                   End Using
               End Sub)
        ' The entries are, in order: cleared screen, reopened screen, dialogs visible with the
        ' reference page, dialogs disposed, inputs read on the other line, and the grid left
        ' untouched there.
        Assert.Equal({"0|[1]：18×7 特種 14[mm]|[1]：18×7 特種 14[mm]||||0.0/0.0|/|0.0/0.0|/",
                      "1|GSW90[mm²]|ACSR160[mm²]|300|20|3000|0.0/0.0|30.0/5.0|0.0/0.0|30.0/5.0",
                      "True|True|1", "True|True",
                      "1|GSW90[mm²]|ACSR160[mm²]|300|20|3000", "c(m)/δ(m) そのまま"}, got)
        ' Only the opening of the save notice is compared; the rest of its text is not checked.
        Assert.StartsWith("ファイルを保存しました。", messages(0))
        ' The remaining messages must appear exactly in this order. The other-line open adds its
        ' warning as a second line of the same message box.
        Assert.Equal({"入力値をすべてクリアしてよろしいですか？", "ファイルを読み込みました。", "メインメニューに戻ります。よろしいですか？",
                      "ファイルを読み込みました。/ファイルの線路が現在の線路と異なるため、c(m)・δ(m)は読み込んでいません。"}, messages.Skip(1))
    End Sub

End Class
