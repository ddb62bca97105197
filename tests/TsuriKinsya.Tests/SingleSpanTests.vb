' Runs the single-span study end to end. FillSample fills FrmTMain with a fixed CGS example, and
' btnCalc computes the initial values and opens FrmTSub. CalcSpan100 then runs the sag and tension
' calculation for a 100 m span and records label texts. Tests register Ui.OnShown handlers before
' the click that opens a form, read results into outer variables, and assert after Ui.Run returns.
' A test that switches to SI sets cfgFrmTMain.Default.TaniT back to False so the next test starts
' in CGS.
Imports TsuriKinsya

''' <summary>
''' 単独径間の検討: FrmTop → FrmTMain の入力 → 初期計算 → FrmTSub → 弛度張力計算
''' </summary>
Public Class SingleSpanTests

    ''' <summary>FrmTMain にロープ支持線の入力例を入れる(隠しテストボタンと同じ値)</summary>
    Friend Shared Sub FillSample(ByVal frm As FrmTMain)
        Fld(Of TabControl)(frm, "tclShijiSen").SelectedIndex = 0
        Fld(Of TextBox)(frm, "txtWRDanseiKeisuu").Text = "10.000"
        ' Index 7 picks "[8]：6×37 C種 20[mm]", whose 23640 kgf breaking load the expected results
        ' below depend on.
        Fld(Of ComboBox)(frm, "cmbShijiWR").SelectedIndex = 7
        Dim values As New Dictionary(Of String, String) From {
            {"txtShijisenAnzenritsu", "2.7"},
            {"txtSGTsurikinWeight", "0.5"}, {"txtSGTsurikinDanmenseki", "0.20"}, {"txtSGAvrTsurikinSpace", "30.0"},
            {"txtSGMinEnsenTension", "1000"}, {"txtSGWind", "20"}, {"txtSGWidthRenketsuRopeTaniWeight", "0.800"},
            {"txtSGWidthRenketsuRopeChokkei", "12.0"}, {"txtSGHeightRenketsuRopeTaniWeight", "0.700"},
            {"txtSGHeightRenketsuRopeRealLength", "2.00"}, {"txtSGSaikaPlWrTaniWeight", "0.900"}, {"txtSGSaikaPlWrChokkei", "15.0"},
            {"txtMSKMaxSouteiTension", "7000"}, {"txtMSKWind", "25"}, {"txtMSKTsurikinWeight", "0.5"},
            {"txtMSKTsurikinDanmenseki", "0.20"}, {"txtMSKAvrTsurikinSpace", "30.0"}, {"txtMSKWidthRenketsuRopeTaniWeight", "0.800"},
            {"txtMSKWidthRenketsuRopeChokkei", "12.0"}, {"txtMSKHeightRenketsuRopeTaniWeight", "0.700"},
            {"txtMSKHeightRenketsuRopeRealLength", "2.00"}, {"txtMSKSaikaPlWrTaniWeight", "0.900"}, {"txtMSKSaikaPlWrChokkei", "15.0"}}
        ' Text is assigned directly, so key-press input filtering is bypassed; the typing test
        ' sends WM_CHAR instead where that path matters.
        For Each kv In values
            Fld(Of TextBox)(frm, kv.Key).Text = kv.Value
        Next
    End Sub

    ''' <summary>メインメニューから単独径間の検討画面を開き、act を実行して閉じる</summary>
    Friend Shared Sub OpenTMain(ByVal top As FrmTop, ByVal act As Action(Of FrmTMain))
        ' Single span is selected before Ui.OpenStudy, so the study screen that opens is the
        ' FrmTMain that act receives.
        Fld(Of RadioButton)(top, "rdoTandoku").Checked = True
        Ui.OpenStudy(top, act)
    End Sub

    ''' <summary>結果画面で径間 100m の弛度張力計算をし、names の欄の表示を shown に控える</summary>
    Friend Shared Sub CalcSpan100(ByVal s As FrmTSub, ByVal shown As Dictionary(Of String, String), ByVal ParamArray names() As String)
        ' The span is assigned directly and the button pressed without the box losing focus first.
        Fld(Of TextBox)(s, "txtSpan").Text = "100"
        Fld(Of Button)(s, "btnCalc").PerformClick()
        ' Labels are read right after the click, so shown holds what this calculation displayed,
        ' with each label name as its own key.
        For Each n As String In names
            shown(n) = Fld(Of Label)(s, n).Text
        Next
    End Sub

    <Fact>
    Public Sub 初期計算から弛度張力計算まで結果が表示される()
        Dim shown As New Dictionary(Of String, String)
        Ui.Run(Sub(top)
                   OpenTMain(top, Sub(frm)
                                      FillSample(frm)
                                      ' The result screen is opened by btnCalc below, so its
                                      ' handler has to be registered first.
                                      Ui.OnShown(Of FrmTSub)(
                                          Sub(s)
                                              shown("sf'") = Fld(Of Label)(s, "lblSfDash").Text
                                              shown("sfResult") = Fld(Of Label)(s, "lblSfResult").Text
                                              CalcSpan100(s, shown, "lblDmax", "lblLmax", "lblD", "lblDDash", "lblT", "lblTDash", "lblLDash")
                                              s.Close()
                                          End Sub)
                                      Fld(Of Button)(frm, "btnCalc").PerformClick()
                                  End Sub)
               End Sub)
        ' 径間 100m、6×37 20mm (切断荷重 23640kgf)、最大想定張力 7000kgf (CGS)
        Assert.Equal("3.38", shown("sf'"))
        Assert.Contains("OK", shown("sfResult"))
        Assert.Equal({"0.69", "0.37", "0.27", "0.63", "6836.9", "6967.9", "0.24"},
                     {shown("lblDmax"), shown("lblLmax"), shown("lblD"), shown("lblDDash"), shown("lblT"), shown("lblTDash"), shown("lblLDash")})
    End Sub

    <Fact>
    Public Sub 小数をキー入力すると小数点が残り初期計算に使われる()
        Dim seen As New List(Of String)
        Dim typed As New List(Of String)
        Dim shown As New Dictionary(Of String, String)
        Ui.Run(Sub(top)
                   OpenTMain(top, Sub(frm)
                                      FillSample(frm)
                                      For Each kv In New Dictionary(Of String, String) From {
                                          {"txtSGTsurikinDanmenseki", "0.1"}, {"txtSGSaikaPlWrTaniWeight", "1.2"}, {"txtShijisenAnzenritsu", "2.5"}}
                                          Dim txt As TextBox = Fld(Of TextBox)(frm, kv.Key)
                                          Ui.Answer("OK", seen) ' 範囲外のメッセージが出れば閉じて控える
                                          ' Focusing the box first makes it the target of the
                                          ' characters and of the focus change that follows.
                                          txt.Select()
                                          txt.Clear()
                                          ' キーボードと同じく1文字ずつ WM_CHAR を送る(入力規制 OnKeyPress を通る)
                                          For Each c As Char In kv.Value
                                              Ui.Invoke(txt, "WndProc", Message.Create(txt.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero))
                                          Next
                                          ' Moving focus to the calculate button makes the box
                                          ' lose focus, which is when its text is reformatted and
                                          ' range-checked.
                                          Fld(Of Button)(frm, "btnCalc").Select()
                                          typed.Add(txt.Text)
                                      Next
                                      Ui.OnShown(Of FrmTSub)(
                                          Sub(s)
                                              shown("sf") = Fld(Of Label)(s, "lblSf").Text
                                              shown("qk") = Fld(Of Label)(s, "lblQk").Text
                                              s.Close()
                                          End Sub)
                                      Fld(Of Button)(frm, "btnCalc").PerformClick()
                                  End Sub)
               End Sub)
        ' Leaving each box pads the typed text to that field's decimal places: "0.1" becomes
        ' "0.10", "1.2" becomes "1.200", and "2.5" is kept as typed.
        Assert.Equal({"0.10", "1.200", "2.5"}, typed)
        ' No range message appeared for any of the three typed values.
        Assert.Empty(seen)
        ' qk = √(W5² + W4²) / 1.480: 断面積 0.1・単位重量 1.2 で 2.54 (入力例の 0.20・0.900 なら 2.37)
        Assert.Equal({"2.5", "2.54"}, {shown("sf"), shown("qk")})
    End Sub

    ''' <summary>画面の全テキストボックスの名前と値</summary>
    Private Shared Function Texts(ByVal ctl As Control, Optional ByVal acc As Dictionary(Of String, String) = Nothing) As Dictionary(Of String, String)
        ' Walks the control tree depth-first through every container, so text boxes on tab pages
        ' and inside group boxes are included; a later box with the same Name overwrites an
        ' earlier one.
        If acc Is Nothing Then acc = New Dictionary(Of String, String)
        For Each c As Control In ctl.Controls
            If TypeOf c Is TextBox Then acc(c.Name) = c.Text
            Texts(c, acc)
        Next
        Return acc
    End Function

    <Fact>
    Public Sub SI単位で入力するとkNの結果が表示される()
        Dim shown As New Dictionary(Of String, String)
        Ui.Run(Sub(top)
                   OpenTMain(top, Sub(frm)
                                      Try
                                          ' The SI confirmation is answered Yes before the radio
                                          ' click; FillSample runs after the switch because the
                                          ' switch empties the tension and elasticity fields.
                                          Ui.Answer("Yes")
                                          Fld(Of RadioButton)(frm, "rdoSi").PerformClick()
                                          FillSample(frm)
                                          ' CGS の例 (10.000×10³ kgf/mm²、1000 kgf、7000 kgf) を kN に直した値
                                          Fld(Of TextBox)(frm, "txtWRDanseiKeisuu").Text = "98.07"
                                          Fld(Of TextBox)(frm, "txtSGMinEnsenTension").Text = "9.81"
                                          Fld(Of TextBox)(frm, "txtMSKMaxSouteiTension").Text = "68.65"
                                          Ui.OnShown(Of FrmTSub)(
                                              Sub(s)
                                                  CalcSpan100(s, shown, "lblSfDash", "lblF1", "lblDmax", "lblD", "lblT", "lblTDash", "lblTTani")
                                                  s.Close()
                                              End Sub)
                                          ' The Finally resets the unit setting even when the
                                          ' calculation or a handler throws.
                                          Fld(Of Button)(frm, "btnCalc").PerformClick()
                                      Finally
                                          ' 他のテストは CGS で始まる
                                          cfgFrmTMain.Default.TaniT = False
                                      End Try
                                  End Sub)
               End Sub)
        ' CGS の結果 T=6836.9 kgf、T'=6967.9 kgf に g/1000 を掛けた値 (入力の丸め分だけずれる)
        Assert.Equal({"3.38", "0.69", "0.27", "67.051", "68.336", "[kN ]"},
                     {shown("lblSfDash"), shown("lblDmax"), shown("lblD"), shown("lblT"), shown("lblTDash"), shown("lblTTani")})
        ' The elasticity label lblF1 shows the SI unit.
        Assert.Contains("kN/mm²", shown("lblF1"))
    End Sub

    <Fact>
    Public Sub 径間の範囲外は離れると消え空のまま計算すると未入力と出る()
        Dim seen As New List(Of String)
        Dim span As String = Nothing, dmax As String = Nothing
        Ui.Run(Sub(top)
                   OpenTMain(top, Sub(frm)
                                      FillSample(frm)
                                      Ui.OnShown(Of FrmTSub)(
                                          Sub(s)
                                              Dim txt As TextBox = Fld(Of TextBox)(s, "txtSpan")
                                              ' 5 is below the 10–2000 range that the expected
                                              ' message names.
                                              txt.Text = "5"
                                              Ui.Answer("OK", seen)
                                              txt.Select()
                                              ' Moving focus away runs the range check: the
                                              ' message is answered OK and the box is emptied, so
                                              ' span reads "".
                                              Fld(Of Button)(s, "btnCalc").Select()
                                              span = txt.Text
                                              Ui.Answer("OK", seen)
                                              ' Calculating with the box empty raises the
                                              ' not-entered message and leaves Dmax showing "―――".
                                              Fld(Of Button)(s, "btnCalc").PerformClick()
                                              dmax = Fld(Of Label)(s, "lblDmax").Text
                                              s.Close()
                                          End Sub)
                                      Fld(Of Button)(frm, "btnCalc").PerformClick()
                                  End Sub)
               End Sub)
        Assert.Equal("", span)
        Assert.Equal({"10 ～ 2000 の範囲の数値を入力してください。", "径間長(S)が入力されていません。"}, seen)
        Assert.Equal("―――", dmax)
    End Sub

    <Fact>
    Public Sub 保存したファイルを開くと全項目が戻る()
        Dim seen As New List(Of String)
        Dim before As Dictionary(Of String, String) = Nothing, cleared As Dictionary(Of String, String) = Nothing, after As Dictionary(Of String, String) = Nothing
        Dim wr As String = Nothing, cut As String = Nothing
        Ui.Run(Sub(top)
                   Dim file As String = IO.Path.Combine(Environment.CurrentDirectory, "単独径間.ttk")
                   ' Deleted so that the open below can only read what this test saved.
                   IO.File.Delete(file)
                   OpenTMain(top, Sub(frm)
                                      FillSample(frm)
                                      before = Texts(frm)
                                      ' The save dialog's file answer and the OK for its success
                                      ' message are both queued before the button is pressed.
                                      Ui.AnswerFile(file)
                                      Ui.Answer("OK", seen)
                                      Fld(Of Button)(frm, "btnFileSave").PerformClick()
                                      Ui.Answer("Yes", seen)
                                      ' Clearing with Yes empties the fields, so cleared differs
                                      ' from before and the reload has something to restore.
                                      Fld(Of ToolStripMenuItem)(frm, "tspAllClear").PerformClick()
                                      cleared = Texts(frm)
                                      Ui.AnswerFile(file)
                                      Ui.Answer("OK", seen)
                                      Fld(Of Button)(frm, "btnFileOpen").PerformClick()
                                      after = Texts(frm)
                                      ' The combo box and the wire grid are checked separately
                                      ' because Texts collects only text boxes.
                                      wr = Fld(Of ComboBox)(frm, "cmbShijiWR").Text
                                      cut = Fld(Of DataGridView)(frm, "dgvWireRope2").Rows(0).Cells("clmWRSetsudanKajyuu").Value.ToString
                                  End Sub)
               End Sub)
        ' Three messages are expected: the save notice, the clear question at seen(1), and the
        ' load notice.
        Assert.Equal(3, seen.Count)
        Assert.StartsWith("ファイルを保存しました。", seen(0))
        Assert.Equal("ファイルを読み込みました。", seen(2))
        Assert.NotEqual(before, cleared)
        ' Every text box name and value must match after reopening; xUnit compares the two
        ' dictionaries by content.
        Assert.Equal(before, after)
        Assert.Equal({"6×37 C種 20[mm]", "23640"}, {wr, cut})
    End Sub

End Class
