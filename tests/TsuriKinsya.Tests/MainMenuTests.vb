' Drives the main menu and the single-span and continuous-span study screens through their
' confirmation dialogs. Each test runs inside Ui.Run with the shared FrmTop. Answers are queued
' with Ui.Answer or a Watch before the click that raises a message, and the message texts are
' recorded so their order can be asserted. On the main menu only the answer that keeps FrmTop open
' is used, and unit switches end back in CGS, because later tests reuse the same top form and
' start in CGS.
Imports TsuriKinsya

''' <summary>
''' メインメニューと確認メッセージ: FrmTop の一覧・終了確認・バージョン情報、FrmTMain の戻る・全クリア・単位切替
''' </summary>
Public Class MainMenuTests

    <Fact>
    Public Sub メインメニューは線路を一覧し終了をいいえで止めバージョン情報を出す()
        Dim seen As New List(Of String)
        Dim names As New List(Of String)
        Dim renzoku As Boolean, stayed As Boolean
        Dim ver As New Dictionary(Of String, String)
        Ui.Run(Sub(top)
                   Dim lbx As ListBox = Fld(Of ListBox)(top, "lbxLineName")
                   ' Each item is read through GetItemText so that the comparison uses the text
                   ' the list displays.
                   For i As Integer = 0 To lbx.Items.Count - 1
                       names.Add(lbx.GetItemText(lbx.Items(i)))
                   Next
                   renzoku = Fld(Of RadioButton)(top, "rdoRenzoku").Enabled
                   ' 終了確認に「いいえ」: 共有の FrmTop は閉じない(「はい」は試さない)
                   Ui.Answer("No", seen)
                   Fld(Of Button)(top, "btnExit").PerformClick()
                   ' Visible and not disposed together show that the No answer cancelled the exit
                   ' instead of closing the form.
                   stayed = top.Visible AndAlso Not top.IsDisposed
                   ' Registered before the menu click; it copies the three texts and closes the
                   ' dialog itself so the dialog does not stay open for later steps.
                   Ui.OnShown(Of Cls.AbxVerInf)(Sub(f)
                                                   ver("product") = Fld(Of Label)(f, "lblProduct").Text
                                                   ver("version") = Fld(Of Label)(f, "lblVersion").Text
                                                   ver("title") = f.Text
                                                   f.Close()
                                               End Sub)
                   Fld(Of ToolStripMenuItem)(top, "tsmVerInfo").PerformClick()
               End Sub)
        Assert.Equal({"東山線 No.21～No.25", "西谷幹線 No.1～No.23"}, names)
        Assert.True(renzoku)
        Assert.Equal({"プログラムを終了します。よろしいですか？"}, seen)
        Assert.True(stayed)
        ' 製品名は起動したアセンブリの属性から読む(テストでは実行ランナーのもの)
        Assert.NotEqual("", ver("product"))
        Assert.Matches("^Version \d+\.\d+\.\d+\.\d+$", ver("version"))
        ' The window title is built from the same product text as lblProduct, so the two are
        ' compared instead of checking a fixed name.
        Assert.Equal(ver("product") & " のバージョン情報", ver("title"))
    End Sub

    <Fact>
    Public Sub 検討画面の閉じるボタンは終了を確認しいいえでメインメニューに戻る()
        Dim seen As New List(Of String)
        Dim stayed, back As Boolean
        Ui.Run(Sub(top)
                   ' 閉じるボタン: Mono は WM_SYSCOMMAND(SC_CLOSE) を送り、続く WM_CLOSE で検討画面を閉じる(OpenTMain の Close)
                   SingleSpanTests.OpenTMain(top, Sub(frm)
                                                      Ui.Answer("No", seen)
                                                      ' Calls the form's protected WndProc through the
                                                      ' Invoke helper with a system-command message, so
                                                      ' the close takes the same path as the title-bar
                                                      ' button and raises the exit confirmation that No
                                                      ' then cancels.
                                                      Invoke(frm, "WndProc", Message.Create(frm.Handle, &H112, New IntPtr(&HF060), IntPtr.Zero))
                                                      ' frm still being visible after the No answer means
                                                      ' the close was cancelled; top.IsDisposed shows the
                                                      ' application did not shut down.
                                                      stayed = frm.Visible AndAlso Not top.IsDisposed
                                                  End Sub)
                   ' Checked after OpenTMain returns, when the study screen has been closed and
                   ' the main menu should be shown again.
                   back = top.Visible
               End Sub)
        Assert.Equal({"プログラムを終了します。よろしいですか？"}, seen)
        Assert.True(stayed)
        Assert.True(back)
    End Sub

    <Fact>
    Public Sub 結果画面のメインメニューへではいと答えるとメインメニューから検討画面を開き直せる()
        Dim got As New List(Of String)
        Dim messages As New List(Of String)
        Ui.Run(Sub(top)
                   ' The Watch's answers and its collected messages are only available until End
                   ' Using, so the messages are copied out inside the block.
                   Using w As New Watch
                       ' 単独径間: 検討画面は閉じず、結果画面のメインメニューへ(確認には Watch が「はい」と答える)で戻る
                       Fld(Of RadioButton)(top, "rdoTandoku").Checked = True
                       ' The FrmTSub handler is registered inside the FrmTMain handler, before
                       ' btnCalc opens the result screen, so each form gets its handler just
                       ' before it appears.
                       w.OnShown(Of FrmTMain)(Sub(frm)
                                                 SingleSpanTests.FillSample(frm)
                                                 w.OnShown(Of FrmTSub)(Sub(s) Fld(Of Button)(s, "btnGoBackToMainMenu").PerformClick())
                                                 Fld(Of Button)(frm, "btnCalc").PerformClick()
                                             End Sub)
                       Fld(Of Button)(top, "btnKentouStart").PerformClick()
                       ' Joins name, Visible and Enabled, so a main menu that is back and usable
                       ' reads "FrmTop" & "True" & "True" = "FrmTopTrueTrue".
                       got.Add(top.Name & top.Visible & top.Enabled)
                       ' Opening the study screen again shows that the return left the main menu
                       ' able to start a new study.
                       SingleSpanTests.OpenTMain(top, Sub(frm) got.Add(frm.Name))
                       ' 連続径間も同じ
                       Fld(Of RadioButton)(top, "rdoRenzoku").Checked = True
                       ' A line is selected before the continuous study starts; OpenRMain below
                       ' passes index 0 as well.
                       Fld(Of ListBox)(top, "lbxLineName").SelectedIndex = 0
                       w.OnShown(Of FrmRMain)(Sub(frm)
                                                 ContinuousSpanTests.FillGrid(frm, "30.0", "5.0")
                                                 ContinuousSpanTests.FillTenkai(frm, 7, 2, "3000")
                                                 w.OnShown(Of FrmRSub)(Sub(s) Fld(Of Button)(s, "btnGoBackToMainMenu").PerformClick())
                                                 Fld(Of Button)(frm, "btnCalc").PerformClick()
                                             End Sub)
                       Fld(Of Button)(top, "btnKentouStart").PerformClick()
                       got.Add(top.Name & top.Visible & top.Enabled)
                       ContinuousSpanTests.OpenRMain(top, 0, Sub(frm) got.Add(frm.Name))
                       ' Copied while the Watch is still alive, before End Using disposes it.
                       messages.AddRange(w.Messages)
                   End Using
               End Sub)
        ' One back-to-menu confirmation per scenario, and the Watch answered both.
        Assert.Equal({"メインメニューに戻ります。よろしいですか？", "メインメニューに戻ります。よろしいですか？"}, messages)
        Assert.Equal({"FrmTopTrueTrue", "FrmTMain", "FrmTopTrueTrue", "FrmRMain"}, got)
    End Sub

    <Fact>
    Public Sub 検討画面の戻る確認と全クリアと単位切替()
        Dim seen As New List(Of String)
        Dim r As New Dictionary(Of String, Object)
        Ui.Run(Sub(top)
                   SingleSpanTests.OpenTMain(top, Sub(frm)
                                                      ' Reads the unit label of the minimum stringing
                                                      ' tension, which shows [kgf] under CGS and [kN]
                                                      ' under SI, so it reports the active unit system.
                                                      Dim tani As Func(Of String) = Function() Fld(Of Label)(frm, "lblMinEnsenTensionTani").Text
                                                      Dim rdoSi As RadioButton = Fld(Of RadioButton)(frm, "rdoSi")
                                                      Dim rdoCgs As RadioButton = Fld(Of RadioButton)(frm, "rdoCgs")
                                                      ' メインメニューへ: いいえなら残る
                                                      Ui.Answer("No", seen)
                                                      Fld(Of Button)(frm, "btnGoBackMainMenu").PerformClick()
                                                      ' True only if the study screen is still visible and
                                                      ' the main menu is not.
                                                      r("残る") = frm.Visible AndAlso Not top.Visible
                                                      ' 全ての入力値のクリア: はい
                                                      SingleSpanTests.FillSample(frm)
                                                      Ui.Answer("Yes", seen)
                                                      Fld(Of ToolStripMenuItem)(frm, "tspAllClear").PerformClick()
                                                      ' Joins five text boxes from different groups; the
                                                      ' result is "" only if the clear emptied every one
                                                      ' of them.
                                                      r("クリア") = String.Concat(From n In {"txtWRDanseiKeisuu", "txtShijisenAnzenritsu", "txtSGTsurikinWeight", "txtMSKMaxSouteiTension", "txtMSKSaikaPlWrChokkei"} Select Fld(Of TextBox)(frm, n).Text)
                                                      ' 単位切替: はいで SI の単位表示になり張力欄が消える
                                                      SingleSpanTests.FillSample(frm)
                                                      Ui.Answer("Yes", seen)
                                                      rdoSi.PerformClick()
                                                      ' Builds "tension unit & elasticity unit | three
                                                      ' text boxes". The expected "[kN][kN/mm²]又は[GPa]|"
                                                      ' has nothing after the bar, so the switch empties
                                                      ' both tension boxes and the elasticity coefficient.
                                                      r("SI") = tani() & Fld(Of Label)(frm, "lblWRDanseiKeisuuTani").Text & "|" & Fld(Of TextBox)(frm, "txtSGMinEnsenTension").Text & Fld(Of TextBox)(frm, "txtMSKMaxSouteiTension").Text & Fld(Of TextBox)(frm, "txtWRDanseiKeisuu").Text
                                                      ' The wind value from FillSample survives the unit
                                                      ' switch.
                                                      r("風") = Fld(Of TextBox)(frm, "txtSGWind").Text
                                                      ' いいえなら SI のまま: 押した CGS のラジオボタンは TaniTrans の rdoSi.Select() で SI に戻る
                                                      Ui.Answer("No", seen)
                                                      rdoCgs.PerformClick()
                                                      ' Expected "True[kN]": rdoSi is still checked and
                                                      ' the label still shows kN after the No answer.
                                                      r("いいえ") = rdoSi.Checked.ToString & tani()
                                                      ' CGS へ戻す(他のテストは CGS 前提)
                                                      Ui.Answer("Yes", seen)
                                                      rdoCgs.PerformClick()
                                                      ' Both CGS clicks ask the same question, so the CGS
                                                      ' message appears twice in seen, and only the second
                                                      ' click, answered Yes, switches back.
                                                      r("CGS") = tani()
                                                      ' メインメニューへ: はいで戻る
                                                      Ui.Answer("Yes", seen)
                                                      Fld(Of Button)(frm, "btnGoBackMainMenu").PerformClick()
                                                      r("戻る") = top.Visible
                                                  End Sub)
                   ' 途中で失敗しても他のテストは CGS で始まる
                   cfgFrmTMain.Default.TaniT = False
               End Sub)
        Assert.True(CBool(r("残る")))
        Assert.Equal("", r("クリア"))
        Assert.Equal("[kN][kN/mm²]又は[GPa]|", r("SI"))
        Assert.Equal("20", r("風"))
        Assert.Equal("[kgf]", r("CGS"))
        Assert.True(CBool(r("戻る")))
        Assert.Equal({"メインメニューに戻ります。よろしいですか？", "入力値をすべてクリアしてよろしいですか？",
                      "単位系をSI単位系 [ kN ]に変更します。よろしいですか？", "単位系をCGS単位系 [ kgf ]に変更します。よろしいですか？",
                      "単位系をCGS単位系 [ kgf ]に変更します。よろしいですか？", "メインメニューに戻ります。よろしいですか？"}, seen)
        ' Mono の RadioButton は Select() で入っても、同じ組で他が選ばれていればチェックしない
        Assert.Equal("True[kN]", r("いいえ"))
    End Sub

End Class
