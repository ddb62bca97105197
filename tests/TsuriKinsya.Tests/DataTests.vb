' Drives the data layer through the screens and checks what comes back. One test reads the
' wire-rope and power-line tables as the study screen lists them. One calls ClsDB.MdbExistent with
' a database name that does not exist. Two add rows through the maintenance forms and check what
' reaches the line list or the table. EditRow and AddRowAndSave work a maintenance grid the way a
' user would, with a Ui.OnShown handler registered before the click that opens the form. Tests
' that change a shared database undo the change, by deleting the row and saving or by copying the
' backup files back.
Imports System.IO
Imports Cls
Imports TsuriKinsya

''' <summary>
''' データベース: 画面が ClsDB から読む表、無いデータベースの復元確認、保守プログラム(ClsMsp 経由)での行の追加
''' </summary>
Public Class DataTests

    ''' <summary>保守画面の一覧の現在行のセルを利用者と同じく編集する</summary>
    Private Shared Sub EditRow(ByVal dgv As DataGridView, ByVal values As Dictionary(Of String, String))
        ' Each key of values is a column name and each value replaces that cell in the current
        ' row. The grid must already have a current row, which the callers make by pressing the
        ' add button first. An unknown column name throws from the Cells indexer.
        dgv.Focus()
        For Each kv In values
            dgv.CurrentCell = dgv.CurrentRow.Cells(kv.Key)
            ' BeginEdit(True) opens the cell with its text selected, so writing
            ' EditingControl.Text replaces the whole value and EndEdit commits it as a typed edit
            ' would.
            dgv.BeginEdit(True)
            dgv.EditingControl.Text = kv.Value
            dgv.EndEdit()
        Next
    End Sub

    ''' <summary>メインメニューの menu から保守画面を開き、一覧に1行足して保存する(保存後の DialogResult を返す)</summary>
    Private Shared Function AddRowAndSave(Of T As Form)(ByVal top As FrmTop, ByVal menu As String, ByVal grid As String, ByVal values As Dictionary(Of String, String)) As DialogResult
        ' Stays at its default, DialogResult.None, unless the shown handler runs; callers rely on
        ' the menu click opening the form and running the handler before the Return below.
        Dim result As DialogResult
        ' Registered before the menu click so it is in place when the form of type T appears; the
        ' handler adds a row, fills it and saves, then keeps the form's DialogResult from after
        ' the save.
        Ui.OnShown(Of T)(Sub(f)
                                Fld(Of Button)(f, "btnAdd").PerformClick()
                                EditRow(Fld(Of DataGridView)(f, grid), values)
                                Fld(Of Button)(f, "btnSave").PerformClick()
                                result = f.DialogResult
                            End Sub)
        Fld(Of ToolStripMenuItem)(top, menu).PerformClick()
        Return result
    End Function

    <Fact>
    Public Sub 検討画面の支持線一覧は合成種別名と換算した値を出す()
        Dim r As New List(Of String)
        Ui.Run(Sub(top)
                   SingleSpanTests.OpenTMain(top, Sub(frm)
                                                      Dim wr As ComboBox = Fld(Of ComboBox)(frm, "cmbShijiWR")
                                                      Dim pl As ComboBox = Fld(Of ComboBox)(frm, "cmbShijiPL")
                                                      ' Index 7 is the eighth wire rope, shown as "[8]：…"
                                                      ' because each item starts with its one-based
                                                      ' position; index 3 of the power lines likewise
                                                      ' shows as "[4]：…".
                                                      wr.SelectedIndex = 7
                                                      pl.SelectedIndex = 3
                                                      ' Reads row 0 of the named grid, the row that shows
                                                      ' the entry picked in the combo box; a missing row
                                                      ' or an empty cell throws here instead of failing an
                                                      ' assert.
                                                      Dim cell As Func(Of String, String, String) = Function(g, c) Fld(Of DataGridView)(frm, g).Rows(0).Cells(c).Value.ToString
                                                      r.AddRange({wr.Items.Count.ToString, wr.GetItemText(wr.Items(0)), wr.Text,
                                                                  cell("dgvWireRope1", "clmWRLineType"), cell("dgvWireRope2", "clmWRSetsudanKajyuu"),
                                                                  pl.Items.Count.ToString, pl.Text, cell("dgvPowerLine1", "clmPLDanseiKeisuu"),
                                                                  cell("dgvPowerLine2", "clmPLSenBoutyouKeisuu"), cell("dgvPowerLine2", "clmPLTyoryoku")})
                                                  End Sub)
               End Sub)
        ' 切断荷重_CGS 23.64 [×10³ kgf] → 23640 kgf、弾性係数_CGS 8.459 [×10³] → 8459、線膨張係数 18.1 [×10⁻⁶] の表示は 18.10
        Assert.Equal({"10", "[1]：18×7 特種 14[mm]", "[8]：6×37 C種 20[mm]", "C種 ", "23640",
                      "11", "[4]：ACSR 160[mm²]", "8459", "18.10", "6937"}, r)
    End Sub

    <Fact>
    Public Sub 無いデータベースは復元しないかバックアップが無ければFalseで作らない()
        ' Collects the text of each message box answered through Ui.Answer, in the order the boxes
        ' appeared.
        Dim seen As New List(Of String)
        Dim results As New List(Of Boolean)
        ' 実データベース(EnsenSekou/PowerLine/Wire)ではない名前で試す
        Dim target As String = ClsDB.PLCDataDirPath & "Missing.mdb"
        Ui.Run(Sub(top)
                   ' First call: answering No to the restore question makes MdbExistent return
                   ' False without creating the file.
                   Ui.Answer("No", seen)
                   results.Add(ClsDB.MdbExistent(ClsDB.PLCDataDirPath, "Missing.mdb", "復元できませんでした。", "復元の失敗"))
                   ' はい: ./backup にも無いので失敗のメッセージ
                   Ui.Answer("Yes", seen)
                   ' Yes answers the restore question and OK answers the failure message that
                   ' follows, so this second call adds two entries to seen.
                   Ui.Answer("OK", seen)
                   results.Add(ClsDB.MdbExistent(ClsDB.PLCDataDirPath, "Missing.mdb", "復元できませんでした。", "復元の失敗"))
               End Sub)
        Assert.Equal({False, False}, results)
        Assert.False(File.Exists(target))
        ' Three entries are expected: the not-found question from the first call, then the
        ' question and the failure message from the second; seen(2) is the text passed to
        ' MdbExistent as its third argument.
        Assert.Equal(3, seen.Count)
        Assert.StartsWith("データベース:C:/PLCData/Missing.mdbが見つかりません。", seen(0))
        Assert.Equal("復元できませんでした。", seen(2))
    End Sub

    <Fact>
    Public Sub 延線施工データの保守で足した線路が一覧に出て消すと戻る()
        Dim lists As New List(Of String)
        Dim results As New List(Of DialogResult)
        Ui.Run(Sub(top)
                   Dim lbx As ListBox = Fld(Of ListBox)(top, "lbxLineName")
                   ' Joins the line names in the main menu list with "/" so that a whole list can
                   ' be compared as one string.
                   Dim names As Func(Of String) = Function() String.Join("/", From o In lbx.Items.Cast(Of Object)() Select lbx.GetItemText(o))
                   Ui.OnShown(Of DMEnsenSekou.FrmEnsenTop)(Sub(f)
                                                              Fld(Of Button)(f, "btnLineAdd").PerformClick()
                                                              ' Adds a third line to the two already present, so
                                                              ' it becomes row index 2, which is why Rows(2) is
                                                              ' read and deleted below.
                                                              EditRow(Fld(Of DataGridView)(f, "dgvMaster"), New Dictionary(Of String, String) From {{"LineName", "南川線 No.1～No.3"}})
                                                              Fld(Of Button)(f, "btnSave").PerformClick()
                                                              results.Add(f.DialogResult)
                                                          End Sub)
                   Fld(Of Button)(top, "btnEnsenMainte").PerformClick()
                   ' The ControlCode of the added third row is expected to read "0003".
                   lists.Add(names() & "|" & CStr(ClsDB.DTMaster.Rows(2)("ControlCode")))
                   ' 足した線路を消して保存し、元のデータに戻す
                   Ui.OnShown(Of DMEnsenSekou.FrmEnsenTop)(Sub(f)
                                                              Dim dgv As DataGridView = Fld(Of DataGridView)(f, "dgvMaster")
                                                              ' Making a cell of row 2 current selects the added
                                                              ' line, so the delete button acts on it and not on
                                                              ' one of the original lines.
                                                              dgv.CurrentCell = dgv.Rows(2).Cells("LineName")
                                                              Fld(Of Button)(f, "btnLineDelete").PerformClick()
                                                              Fld(Of Button)(f, "btnSave").PerformClick()
                                                              results.Add(f.DialogResult)
                                                          End Sub)
                   Fld(Of Button)(top, "btnEnsenMainte").PerformClick()
                   lists.Add(names())
               End Sub)
        Assert.Equal(New DialogResult() {DialogResult.Yes, DialogResult.Yes}, results.ToArray())
        ' The second list holds only the two original lines, which shows that the deletion was
        ' saved.
        Assert.Equal({"東山線 No.21～No.25/西谷幹線 No.1～No.23/南川線 No.1～No.3|0003", "東山線 No.21～No.25/西谷幹線 No.1～No.23"}, lists)
    End Sub

    <Fact>
    Public Sub 電力線とワイヤロープの保守で足した行が表に入る()
        Dim results As New List(Of DialogResult)
        Dim pl As DataTable = Nothing, wr As DataTable = Nothing
        ' The Finally restores both files from ./backup and overwrites what the forms saved, even
        ' when a step or the UI run throws.
        Try
            Ui.Run(Sub(top)
                       results.Add(AddRowAndSave(Of DMPowerLine.FrmPowerLineDataMainte)(top, "tspPowerLineMainte", "dgvPowerLine", New Dictionary(Of String, String) From {
                           {"種別", "ACSR"}, {"サイズ", "200"}, {"弾性係数_SI", "82.96"}, {"弾性係数_CGS", "8.459"}, {"線膨張係数", "18.1"},
                           {"合計断面積", "248.7"}, {"直径", "20.3"}, {"重量", "0.925"}, {"張力_SI", "84.9"}, {"張力_CGS", "8657"}}))
                       results.Add(AddRowAndSave(Of DMWire.FrmWireMainte)(top, "tspWireRopeMainte", "dgvWire", New Dictionary(Of String, String) From {
                           {"No", "11"}, {"種別", "6×37"}, {"線種", "2"}, {"径", "22"}, {"上層素線径", "1.09"}, {"計算断面積", "183.92"},
                           {"切断荷重_SI", "300.3"}, {"切断荷重_CGS", "30.62"}, {"単位重量", "1.791"}}))
                       ' Read inside the run, after both saves and before the Finally copies the
                       ' backups back, so the tables still hold the added rows.
                       pl = ClsDB.GetPowerLineDt()
                       wr = ClsDB.GetWireDt()
                   End Sub)
        Finally
            ' 他のテストは元の行の並びを使うので、バックアップから戻す
            File.Copy("./backup/PowerLine.mdb", ClsDB.PowerLineMdbPath, True)
            File.Copy("./backup/Wire.mdb", ClsDB.WireMdbPath, True)
        End Try
        Assert.Equal(New DialogResult() {DialogResult.Yes, DialogResult.Yes}, results.ToArray())
        ' 種別・サイズ順で ACSR 160 の次、6×37 20mm の次に入る
        Assert.Equal({"12", "[5]：ACSR 200[mm²]", "8459"}, {pl.Rows.Count.ToString, CStr(pl.Rows(4)("合成種別名")), CStr(pl.Rows(4)("弾性係数_CGS"))})
        ' The wire table grows from 10 to 11 rows with the new row at index 8 ([9]); 切断荷重_CGS
        ' 30.62 reads back as 30.62 × 1000 = 30620, and 線種 "2" is listed as B種.
        Assert.Equal({"11", "[9]：6×37 B種 22[mm]", "30620"}, {wr.Rows.Count.ToString, CStr(wr.Rows(8)("合成種別名")), CStr(wr.Rows(8)("切断荷重_CGS"))})
    End Sub

End Class
