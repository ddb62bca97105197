' Drives the continuous-span study screen FrmRMain through input, initial calculation and the
' result screen FrmRSub. The shared helpers (OpenRMain, SetUnit, WaitFor, FillGrid and the three
' state fillers) are also used by the file and report tests to reach a known state. Each test
' follows the same path: Ui.Run, then a Watch, then OpenRMain. Inside, it fills the inputs,
' registers an OnShown handler for the screen the next click opens, and clicks. Results are
' asserted only after Ui.Run returns. The unit choice and the power-line database outlast a single
' test, so tests end by switching back to CGS or restoring the database file.
Imports TsuriKinsya

''' <summary>
''' 連続径間の検討: FrmTop → FrmRMain(設計条件1～3) → 初期計算 → FrmRSub
''' </summary>
Public Class ContinuousSpanTests

    ''' <summary>結果画面の初期張力の欄(LST2, T1ST, L1TO, T2MAX)</summary>
    Private Shared ReadOnly IniLabels As String() = {"lbInitialShijiJitsutyou", "lblInitialStartShijitenTension", "lblMaxKajyuuShijiJitsutyou", "lblMaxKajyuuMaxShijitenTension"}

    ''' <summary>メインメニューで連続径間と線路(0: 4径間, 1: 22径間)を選び、検討画面を開いて act を実行して閉じる</summary>
    Friend Shared Sub OpenRMain(ByVal top As FrmTop, ByVal line As Integer, ByVal act As Action(Of FrmRMain))
        ' The continuous-span option and the line must be chosen on the main menu before
        ' Ui.OpenStudy opens the study screen.
        Fld(Of RadioButton)(top, "rdoRenzoku").Checked = True
        Fld(Of ListBox)(top, "lbxLineName").SelectedIndex = line
        Ui.OpenStudy(top, act)
    End Sub

    ''' <summary>単位系を選ぶ(設定は前の検討から引き継がれるため、違うときだけ切り替える。確認には Watch が「はい」と答える)</summary>
    Friend Shared Sub SetUnit(ByVal frm As FrmRMain, ByVal w As Watch, ByVal si As Boolean)
        ' Clicks only when the current unit differs. For example, if rdoSi is checked and si is
        ' False, rdoCgs is clicked. Clearing Messages afterwards keeps the confirmation that the
        ' click raises out of every test's message list.
        If Fld(Of RadioButton)(frm, "rdoSi").Checked <> si Then Fld(Of RadioButton)(frm, If(si, "rdoSi", "rdoCgs")).PerformClick()
        w.Messages.Clear()
    End Sub

    ''' <summary>cond が成り立つまで(最長10秒)画面の処理を進める</summary>
    Friend Shared Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim sw As Stopwatch = Stopwatch.StartNew()
        ' DoEvents lets pending timers and message boxes run while polling. After 10 s the loop
        ' simply returns without throwing, and the caller's asserts then report the missing state.
        While Not cond() AndAlso sw.ElapsedMilliseconds < 10000
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>設計条件1の表のセルを利用者と同じく編集する(入力検査と整形が働く)</summary>
    Private Shared Sub EditCell(ByVal dgv As DataGridView, ByVal row As Integer, ByVal col As String, ByVal text As String)
        ' The grid needs focus and a current cell before BeginEdit, and EditingControl exists only
        ' during the edit. EndEdit then commits the text through the grid's own validation and
        ' formatting.
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(row).Cells(col)
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = text
        dgv.EndEdit()
    End Sub

    ''' <summary>障害物のある径間(編集できる行)の c(m)・δ(m) をすべて入れる</summary>
    Friend Shared Sub FillGrid(ByVal frm As FrmRMain, ByVal c As String, ByVal d As String)
        Dim dgv As DataGridView = Fld(Of DataGridView)(frm, "dgvS01")
        For r As Integer = 0 To dgv.RowCount - 1
            ' Rows whose c(m) is read-only are skipped; for each other row, both c(m) and δ(m) are
            ' edited.
            If Not dgv.Rows(r).Cells("c(m)").ReadOnly Then
                EditCell(dgv, r, "c(m)", c)
                EditCell(dgv, r, "δ(m)", d)
            End If
        Next
    End Sub

    ''' <summary>状態タブを選び、コンボを選んでから(選択で関係する欄が消されるため)テキストを入れる</summary>
    Private Shared Sub Fill(ByVal frm As FrmRMain, ByVal tab As Integer, ByVal combos As Dictionary(Of String, Integer), ByVal texts As Dictionary(Of String, String))
        ' The tab is selected first, then the combos, then the texts, because choosing a combo
        ' item clears related fields.
        Fld(Of TabControl)(frm, "tclJyoutaiSettei").SelectedIndex = tab
        For Each kv In combos
            Fld(Of ComboBox)(frm, kv.Key).SelectedIndex = kv.Value
        Next
        For Each kv In texts
            Fld(Of TextBox)(frm, kv.Key).Text = kv.Value
        Next
    End Sub

    ''' <summary>展開時(CGS): 支持線ロープ(一覧の rope 番目)、付属線(0 ロープ/1 電力線/2 無し)、連結ロープ 6×24 10mm</summary>
    Friend Shared Sub FillTenkai(ByVal frm As FrmRMain, ByVal rope As Integer, ByVal huzoku As Integer, ByVal maxTension As String)
        ' Fills tab 0 (deployment). The numbers are list indices and the texts are CGS values, as
        ' the summary states.
        Fill(frm, 0, New Dictionary(Of String, Integer) From {
                 {"cmbTTS02_ShijiRD", 0}, {"cmbTTS02_Shiji", rope}, {"cmbTTS02_HuzokuRDN", huzoku}, {"cmbTTS02_RenketsuRope", 1}, {"cmbTTS03_TenkaiHoukou", 0}},
             New Dictionary(Of String, String) From {
                 {"txtTTS02_ShijiDanseiKeisuu", "10.000"}, {"txtTTS02_ShijiTensionZoukaritsu", "0.010"},
                 {"txtTTS02_RenketsuRopeIniTension", "100"}, {"txtTTS02_RenketsuRopeTensionZoukaritsu", "0.010"},
                 {"txtTTS03_SentanWeight", "10"}, {"txtTTS03_SentanWeightOther", "0"}, {"txtTTS03_TsuriWeight", "5.00"},
                 {"txtTTS03_TsuriDanmenseki", "0.20"}, {"txtTTS03_TsuriSpace", "20"}, {"txtTTS03_ShijikiWeight", "10.00"},
                 {"txtTTS03_MaxShijiTenTension", maxTension}, {"txtTTS03_SGWind", "15"}})
        ' The accessory-line tension fields are filled only when an accessory line exists (huzoku
        ' other than 2). They are set after Fill, so the combo selection there cannot clear them.
        If huzoku <> 2 Then
            Fld(Of TextBox)(frm, "txtTTS02_HuzokuIniTension").Text = "100"
            Fld(Of TextBox)(frm, "txtTTS02_HuzokuTensionZoukaritsu").Text = "0.010"
        End If
    End Sub

    ''' <summary>延線時(CGS): 支持線 電力線 GSW 90、付け線 電力線 ACSR 160、連結ロープ(0 ロープ/1 無し)、引き線 ロープ 6×24 14mm、方向 (D)←(E)</summary>
    Friend Shared Sub FillEnsen(ByVal frm As FrmRMain, ByVal renketsu As Integer)
        ' Fills tab 1 (stringing); the maximum support-point tension of 3000 is what the report
        ' test later expects to see printed as "3000 [ kgf ]".
        Fill(frm, 1, New Dictionary(Of String, Integer) From {
                 {"cmbENS02_ShijiRD", 1}, {"cmbENS02_Shiji", 9}, {"cmbENS02_TsukeRD", 1}, {"cmbENS02_Tsuke", 3}, {"cmbENS02_RenketsuRopeRN", renketsu},
                 {"cmbENS02_HikiRD", 0}, {"cmbENS02_Hiki", 4}, {"cmbENS03_EnsenHoukou", 1}},
             New Dictionary(Of String, String) From {
                 {"txtENS02_ShijiTensionZoukaritsu", "0.010"}, {"txtENS02_TsukeIniTension", "300"}, {"txtENS02_TsukeTensionZoukaritsu", "0.010"},
                 {"txtENS03_SentanWeight", "10"}, {"txtENS03_SentanWeightOther", "0"}, {"txtENS03_TsuriWeight", "5.00"},
                 {"txtENS03_TsuriDanmenseki", "0.20"}, {"txtENS03_TsuriSpace", "20"}, {"txtENS03_ShijikiWeight", "10.00"},
                 {"txtENS03_MaxShijiTenTension", "3000"}, {"txtENS03_SGWind", "15"}})
        ' The connecting rope item is picked only when renketsu is 0 (rope), after Fill has set
        ' cmbENS02_RenketsuRopeRN.
        If renketsu = 0 Then Fld(Of ComboBox)(frm, "cmbENS02_RenketsuRope").SelectedIndex = 1
    End Sub

    ''' <summary>回収時: 支持線ロープ 6×37 20mm、付属線ロープ 6×24 12mm、連結ロープ 6×24 10mm(張力と弾性係数は選んだ単位系の値)</summary>
    Friend Shared Sub FillKaisyuu(ByVal frm As FrmRMain, ByVal si As Boolean)
        ' Fills tab 2 (recovery). SI texts are the CGS ones converted: 3000 kgf × 9.80665 / 1000 ≈
        ' 29.42 kN, 100 kgf ≈ 0.98 kN, and an elastic coefficient of 10.000 becomes 98.07.
        Fill(frm, 2, New Dictionary(Of String, Integer) From {
                 {"cmbTKS02_ShijiRD", 0}, {"cmbTKS02_Shiji", 7}, {"cmbTKS02_HuzokuRDN", 0}, {"cmbTKS02_Huzoku", 2}, {"cmbTKS02_RenketsuRope", 1}, {"cmbTKS03_KaisyuuHoukou", 0}},
             New Dictionary(Of String, String) From {
                 {"txtTKS02_ShijiDanseiKeisuu", If(si, "98.07", "10.000")}, {"txtTKS02_ShijiTensionZoukaritsu", "0.010"},
                 {"txtTKS02_HuzokuIniTension", If(si, "0.98", "100")}, {"txtTKS02_HuzokuTensionZoukaritsu", "0.010"},
                 {"txtTKS02_RenketsuRopeIniTension", If(si, "0.98", "100")}, {"txtTKS02_RenketsuRopeTensionZoukaritsu", "0.010"},
                 {"txtTKS03_SyuutanWeight", "10"}, {"txtTKS03_SyuutanWeightOther", "0"}, {"txtTKS03_TsuriWeight", "5.00"},
                 {"txtTKS03_TsuriDanmenseki", "0.20"}, {"txtTKS03_TsuriSpace", "20"}, {"txtTKS03_ShijikiWeight", "10.00"},
                 {"txtTKS03_MaxShijiTenTension", If(si, "29.42", "3000")}, {"txtTKS03_SGWind", "15"}})
    End Sub

    ''' <summary>初期張力の欄を「|」でつないで読む</summary>
    Private Shared Function IniTension(ByVal s As FrmRSub) As String
        ' The four labels are read in IniLabels order; the text is trimmed, but the unit suffix
        ' stays part of the value.
        Return String.Join("|", IniLabels.Select(Function(n) Fld(Of Label)(s, n).Text.Trim()))
    End Function

    ''' <summary>
    ''' 状態タブごとに入力が違う(展開: 付属線なし、延線: 付け線・連結ロープなし・引き線、回収: 付属線ロープ・SI)。
    ''' 初期計算(ボタン、延線はメニュー)で結果画面に初期張力と障害物との接触検討表が出て、
    ''' 表示単位の切替で初期張力だけが換算される。回収は c-δ が弛度より小さく接触し、赤の Not OK と印刷不可になる。
    ''' </summary>
    <Theory>
    <InlineData(0, False, "30.0", "1348 [ m ]|2211 [kgf]|1348 [ m ]|2985 [kgf]", "1348 [ m ]|21.68 [kN ]|1348 [ m ]|29.28 [kN ]", "14.66|<|25.0|OK", "11.00|<|25.0|OK", "")>
    <InlineData(1, False, "30.0", "1347 [ m ]|2798 [kgf]|1347 [ m ]|2980 [kgf]", "1347 [ m ]|27.44 [kN ]|1347 [ m ]|29.23 [kN ]", "10.80|<|25.0|OK", "9.25|<|25.0|OK", "")>
    <InlineData(2, True, "10.0", "1350 [ m ]|27.72 [kN ]|1350 [ m ]|29.31 [kN ]", "1350 [ m ]|2826 [kgf]|1350 [ m ]|2988 [kgf]", "17.89|≧|5.0|Not OK(赤)", "18.18|≧|5.0|Not OK(赤)", "障害物との接触検討の結果を確認してください。")>
    Public Sub 状態ごとの初期計算で初期張力と接触検討が表示される(ByVal tab As Integer, ByVal si As Boolean, ByVal c As String, ByVal shown As String,
                                                 ByVal switched As String, ByVal span2 As String, ByVal span4 As String, ByVal message As String)
        ' got receives the initial tensions, then one entry per row of the contact table, then the
        ' initial tensions again after the display-unit switch.
        Dim got As New List(Of String)
        Dim messages As New List(Of String)
        Dim printable As Boolean
        Ui.Run(Sub(top)
                   Using w As New Watch
                       OpenRMain(top, 0, Sub(frm)
                                             ' The recovery case runs in SI, and the other cases
                                             ' in CGS; the unit chosen here also sets which texts
                                             ' FillKaisyuu uses.
                                             SetUnit(frm, w, si)
                                             ' c is the obstacle clearance. With δ = 5.0 the sag
                                             ' limit c−δ is 25.0 for c = 30.0, but only 5.0 for c
                                             ' = 10.0, which the recovery sag exceeds.
                                             FillGrid(frm, c, "5.0")
                                             Select Case tab
                                                 ' Deployment uses rope item 7, no accessory line
                                                 ' (huzoku 2) and a maximum tension of 3000.
                                                 Case 0 : FillTenkai(frm, 7, 2, "3000")
                                                 Case 1 : FillEnsen(frm, 1)
                                                 Case 2 : FillKaisyuu(frm, si)
                                             End Select
                                             w.OnShown(Of FrmRSub)(
                                                 Sub(s)
                                                     ' 接触のメッセージは結果画面の表示直後に出る
                                                     WaitFor(Function() message = "" OrElse w.Messages.Count > 0)
                                                     got.Add(IniTension(s))
                                                     For Each row As DataGridViewRow In Fld(Of DataGridView)(s, "dgvSessyokuKentouResult").Rows
                                                         ' The first cell of each row is skipped. A result
                                                         ' cell with a red foreground adds "(赤)", so the
                                                         ' color is checked along with the text.
                                                         got.Add(String.Join("|", row.Cells.Cast(Of DataGridViewCell).Skip(1).Select(Function(x) x.Value.ToString)) &
                                                                 If(row.Cells("結　果").Style.ForeColor = Drawing.Color.Red, "(赤)", ""))
                                                     Next
                                                     ' The print group is expected to be enabled exactly
                                                     ' when no contact message appears, as the last
                                                     ' assert checks.
                                                     printable = Fld(Of GroupBox)(s, "gpbPrint").Enabled
                                                     ' Switches the display unit to the opposite of the
                                                     ' input unit; the tensions read afterwards should
                                                     ' change while the contact table stays as it was.
                                                     Fld(Of RadioButton)(s, If(si, "rdoPrintCGS", "rdoPrintSI")).PerformClick()
                                                     got.Add(IniTension(s))
                                                     ' Closing the result screen lets the calculation
                                                     ' click below return.
                                                     Fld(Of Button)(s, "btnPre").PerformClick()
                                                 End Sub)
                                             ' Stringing starts the calculation from the menu
                                             ' item, and the other states use the button.
                                             If tab = 1 Then
                                                 Fld(Of ToolStripMenuItem)(frm, "tspCalc").PerformClick()
                                             Else
                                                 Fld(Of Button)(frm, "btnCalc").PerformClick()
                                             End If
                                             ' Only the first line of each message is kept,
                                             ' trimmed, so the comparison ignores any detail
                                             ' lines.
                                             messages.AddRange(w.Messages.Select(Function(m) m.Split(ChrW(10))(0).Trim()))
                                             ' 単位系の設定は次の検討へ引き継がれるため CGS に戻す
                                             SetUnit(frm, w, False)
                                         End Sub)
                   End Using
               End Sub)
        ' When message is empty, no message box at all may appear during the run.
        Assert.Equal(If(message = "", New String() {}, {message}), messages)
        ' 障害物の無い径間(1, 3)は「―――」、障害物のある径間(2, 4)は最大弛度と制限弛度 c-δ の比較
        Assert.Equal({shown, "―――|―|―――|―――", span2, "―――|―|―――|―――", span4, switched}, got)
        ' printable was read on the result screen before the unit switch.
        Assert.Equal(message = "", printable)
    End Sub

    ''' <summary>
    ''' 最大指示点張力が低すぎて支持線の張力が求まらない入力(展開、付属線は電力線)。軽い支持線では初期張力が探索範囲に
    ''' 入らず初期張力計算エラーで張力増加率の欄へ、重い支持線では水平張力が求まらず水平張力計算エラー(フォーカスは動かない)。
    ''' どちらも結果画面は作られない。
    ''' </summary>
    <Theory>
    <InlineData(1, "100", "初期張力を計算できませんでした。", "txtTTS02_ShijiTensionZoukaritsu")>
    <InlineData(7, "500", "水平張力を計算できませんでした。", "dgvS01")>
    Public Sub 支持線張力が求まらない入力はメッセージを示し結果画面へ進まない(ByVal rope As Integer, ByVal maxTension As String, ByVal message As String, ByVal focus As String)
        ' IstFrmRSub is captured before and after the calculation click; seeing the same reference
        ' afterwards shows that no new result screen was created.
        Dim before As FrmRSub = Nothing
        Dim after As FrmRSub = Nothing
        Dim active As String = ""
        Dim messages As New List(Of String)
        Ui.Run(Sub(top)
                   Using w As New Watch
                       OpenRMain(top, 0, Sub(frm)
                                             SetUnit(frm, w, False)
                                             FillGrid(frm, "30.0", "5.0")
                                             ' Deployment with a power line as the accessory line
                                             ' (huzoku 1); the rope and maximum tension come from
                                             ' the inline data, for example 100 with rope 1.
                                             FillTenkai(frm, rope, 1, maxTension)
                                             before = FrmRSub.IstFrmRSub
                                             Fld(Of Button)(frm, "btnCalc").PerformClick()
                                             after = FrmRSub.IstFrmRSub
                                             ' FillGrid last focused dgvS01, so finding that name
                                             ' afterwards means the error left the focus where it
                                             ' was.
                                             active = frm.ActiveControl.Name
                                             messages.AddRange(w.Messages.Select(Function(m) m.Split(ChrW(10))(0).Trim()))
                                         End Sub)
                   End Using
               End Sub)
        ' Exactly one message is expected: the error for the case, and nothing else.
        Assert.Equal({message}, messages)
        Assert.Equal(focus, active)
        Assert.Same(before, after)
    End Sub

    ''' <summary>
    ''' 延線を逆方向((D)←(E))で引くと、牽引力の表の列 c (付け線が (E) から c 径間進んだ状態)では (D) から N-c 径間目までが
    ''' 引き線、その先が付け線の重さを受ける(順方向の鏡写し)。引き線を重いロープ(6×37 20mm)にし、径間ごとの牽引力の増分を
    ''' 全部が付け線の列 N と比べて重い(H)か同じ(L)かを読む。径間1はほぼ水平の下りで増分が 0 に近いため読まない。
    ''' </summary>
    <Fact>
    Public Sub 逆方向の延線の牽引力は列ごとにDからN引くc径間目まで引き線の重さを受ける()
        Dim calc As Cls.ClsCalcR = Nothing
        Ui.Run(Sub(top)
                   Using w As New Watch
                       OpenRMain(top, 0, Sub(frm)
                                             SetUnit(frm, w, False)
                                             FillGrid(frm, "40.0", "5.0")
                                             FillEnsen(frm, 1)
                                             ' Index 7 switches the pull line to the heavy rope
                                             ' after FillEnsen has filled the stringing state.
                                             Fld(Of ComboBox)(frm, "cmbENS02_Hiki").SelectedIndex = 7
                                             ' The result screen is closed as soon as it appears;
                                             ' this test only needs the calculation object.
                                             w.OnShown(Of FrmRSub)(Sub(s) Fld(Of Button)(s, "btnPre").PerformClick())
                                             Fld(Of Button)(frm, "btnCalc").PerformClick()
                                             calc = frm.IstCalcR
                                         End Sub)
                   End Using
               End Sub)
        ' The traction table is checked in both units, because DtR2 takes the unit choice as its
        ' argument.
        For Each si As Boolean In {False, True}
            Dim r2 As DataTable = calc.DtR2(si)
            ' The table has n + 1 rows (towers 0..n), and its columns run from 0 to n. For
            ' example, 5 rows give n = 4, which matches the five expected strings.
            Dim n As Integer = r2.Rows.Count - 1
            ' 径間 s の増分: 鉄塔 s-1 の牽引力から、鉄塔 s の牽引力に付け線の張力増加率(0.010、(E) 側の最初の径間は 0)を掛けたものを引く
            Dim inc As Func(Of Integer, Integer, Double) = Function(c, s) CDbl(r2.Rows(s - 1)(c)) - CDbl(r2.Rows(s)(c)) * If(s = n, 1.0, 1.01)
            ' Spans 2..n give n − 1 letters per column. A span is H when its increment exceeds 1.5
            ' times that of column n. For n = 4, column 1 carries the pull line up to span 3,
            ' which gives "HHL".
            Assert.Equal({"HHH", "HHL", "HLL", "LLL", "LLL"},
                         Enumerable.Range(0, n + 1).Select(Function(c) String.Concat(Enumerable.Range(2, n - 1).Select(Function(s) If(inc(c, s) > 1.5 * inc(n, s), "H", "L")))))
        Next
    End Sub

    ''' <summary>検討画面の電力線データメンテナンスで電力線を全部消すと、電力線が無い旨を示して初期計算を止め、ワイヤロープの保守を閉じても止めたまま</summary>
    <Fact>
    Public Sub 電力線を全部消すと電力線のメッセージで初期計算を止める()
        Dim messages As New List(Of String)
        ' Starts as True, so a run that never reaches the read still fails Assert.False.
        Dim enabled As Boolean = True
        ' Finally restores the power-line database even when the run fails partway.
        Try
            Ui.Run(Sub(top)
                       Using w As New Watch
                           OpenRMain(top, 0, Sub(frm)
                                                 w.OnShown(Of DMPowerLine.FrmPowerLineDataMainte)(
                                                     Sub(f)
                                                         Dim dgv As DataGridView = Fld(Of DataGridView)(f, "dgvPowerLine")
                                                         ' Delete is clicked until the grid is empty; any
                                                         ' confirmation this raises is answered Yes by the
                                                         ' Watch.
                                                         While dgv.RowCount > 0
                                                             Fld(Of Button)(f, "btnDelete").PerformClick()
                                                         End While
                                                         Fld(Of Button)(f, "btnSave").PerformClick()
                                                     End Sub)
                                                 Fld(Of ToolStripMenuItem)(frm, "tspPowerLineMainte").PerformClick()
                                                 ' ワイヤロープの保守を何も変えずに閉じても、電力線が無いので止めたまま
                                                 w.OnShown(Of DMWire.FrmWireMainte)(Sub(f) Fld(Of Button)(f, "btnClose").PerformClick())
                                                 Fld(Of ToolStripMenuItem)(frm, "tspWireRopeMainte").PerformClick()
                                                 ' Read after both maintenance screens have closed,
                                                 ' so closing the unchanged wire-rope screen must not
                                                 ' re-enable the calculation.
                                                 enabled = Fld(Of Button)(frm, "btnCalc").Enabled
                                                 messages.AddRange(w.Messages.Select(Function(m) m.Split(ChrW(10))(0).Trim()))
                                             End Sub)
                       End Using
                   End Sub)
        Finally
            ' 他のテストは元の電力線を使うので、バックアップから戻す
            IO.File.Copy("./backup/PowerLine.mdb", Cls.ClsDB.PowerLineMdbPath, True)
        End Try
        ' Across both maintenance screens only this one message is recorded.
        Assert.Equal({"電力線のデータが登録されていないため計算できません。"}, messages)
        Assert.False(enabled)
    End Sub

End Class

''' <summary>
''' 連続径間のテスト用の画面監視: 登録した型のフォームが表示されたら1度だけ処理し、メッセージボックスは本文を控えて
''' 「Yes」(無ければ「OK」)で閉じる。Dispose で止めるので、出なかった画面の監視が次の検討へ残らない。
''' </summary>
Friend NotInheritable Class Watch
    Implements IDisposable

    ''' <summary>表示されたメッセージの本文</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Each registration made through Ui.Watch returns a Timer; Dispose disposes them all, which
    ''' ends the watching.
    ''' </summary>
    Private ReadOnly _Timers As New List(Of Timer)
    ''' <summary>
    ''' HashSet.Add returns False for a form that was already handled, so each message box is
    ''' recorded and answered once, even if it is seen again before it closes.
    ''' </summary>
    Private ReadOnly _Answered As New HashSet(Of Form)

    Public Sub New()
        ' Message boxes are matched by the type name "MessageBoxForm", and the filter also marks
        ' the box as answered.
        _Timers.Add(Ui.Watch(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso _Answered.Add(f),
                             Sub(f)
                                 ' The text is recorded before clicking, because clicking closes
                                 ' the box.
                                 Messages.Add(Ui.MessageText(f))
                                 Dim buttons As List(Of Button) = f.Controls.OfType(Of Button).ToList()
                                 ' Yes is preferred, then OK; First throws when neither button
                                 ' exists. Call is needed because a statement cannot begin with
                                 ' If(...).
                                 Call If(buttons.FirstOrDefault(Function(b) b.Text = "Yes"), buttons.First(Function(b) b.Text = "OK")).PerformClick()
                             End Sub, False))
    End Sub

    ''' <summary>型 T のフォームが表示されたら act を実行する(モーダルのメッセージループ中に動く)</summary>
    Public Sub OnShown(Of T As Form)(ByVal act As Action(Of T))
        ' Matches by TypeOf, so a form derived from T also triggers act; the registration is
        ' appended to _Timers so that Dispose stops it.
        _Timers.Add(Ui.Watch(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T))))
    End Sub

    ''' <summary>監視を止め、監視中の処理で起きた失敗を投げる</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timers are stopped before Ui.Rethrow, so no handler can fail after the rethrow.
        _Timers.ForEach(Sub(t) t.Dispose())
        Ui.Rethrow()
    End Sub

End Class
