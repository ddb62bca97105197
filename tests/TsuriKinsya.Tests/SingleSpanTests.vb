Imports TsuriKinsya

''' <summary>
''' 単独径間の検討: FrmTop → FrmTMain の入力 → 初期計算 → FrmTSub → 弛度張力計算
''' </summary>
Public Class SingleSpanTests

    ''' <summary>FrmTMain にロープ支持線の入力例を入れる(隠しテストボタンと同じ値)</summary>
    Friend Shared Sub FillSample(ByVal frm As FrmTMain)
        Fld(Of TabControl)(frm, "tclShijiSen").SelectedIndex = 0
        Fld(Of TextBox)(frm, "txtWRDanseiKeisuu").Text = "10.000"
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
        For Each kv In values
            Fld(Of TextBox)(frm, kv.Key).Text = kv.Value
        Next
    End Sub

    ''' <summary>メインメニューから単独径間の検討画面を開き、act を実行して閉じる</summary>
    Friend Shared Sub OpenTMain(ByVal top As FrmTop, ByVal act As Action(Of FrmTMain))
        Fld(Of RadioButton)(top, "rdoTandoku").Checked = True
        Ui.OnShown(Of FrmTMain)(Sub(frm)
                                    Try
                                        act(frm)
                                    Finally
                                        frm.Close()
                                    End Try
                                End Sub)
        Fld(Of Button)(top, "btnKentouStart").PerformClick()
    End Sub

    <Fact>
    Public Sub 初期計算から弛度張力計算まで結果が表示される()
        Dim shown As New Dictionary(Of String, String)
        Ui.Run(Sub(top)
                   OpenTMain(top, Sub(frm)
                                      FillSample(frm)
                                      Ui.OnShown(Of FrmTSub)(
                                          Sub(s)
                                              shown("sf'") = Fld(Of Label)(s, "lblSfDash").Text
                                              shown("sfResult") = Fld(Of Label)(s, "lblSfResult").Text
                                              Fld(Of TextBox)(s, "txtSpan").Text = "100"
                                              Fld(Of Button)(s, "btnCalc").PerformClick()
                                              For Each n As String In New String() {"lblDmax", "lblLmax", "lblD", "lblDDash", "lblT", "lblTDash", "lblLDash"}
                                                  shown(n) = Fld(Of Label)(s, n).Text
                                              Next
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

End Class
