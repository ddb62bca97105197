''' <summary>
''' 鉄塔選定入力画面部品の入力結果のレポートフォーム　サブ用支持線の仕様条件用のＣＬＳ
''' </summary>
''' <remarks></remarks>
Public Class ARptTSubShijisen
  ''' <summary>
  ''' Main form instance captured in the constructor; its InputValueData supplies the selected
  ''' support-line kind, the rope or power-line data row and the rope's elastic modulus.
  ''' </summary>
  Private _IstFrmTMain As FrmTMain

  ''' <summary>
  ''' _InputTani is True when values were entered in SI and False for CGS. _PrintTani is True when
  ''' the report prints SI. Both flags pick one of four formatting branches for the rope elastic
  ''' modulus; only _PrintTani matters elsewhere.
  ''' </summary>
  Private _InputTani, _PrintTani As Boolean

  ''' <summary>
  ''' コンストラクタ
  ''' </summary>
  ''' <remarks></remarks>
  Public Sub New()
    'この呼び出しは、Windows フォーム デザイナで必要です。.
    InitializeComponent()

    'メインフォームのインスタンスの格納
    _IstFrmTMain = FrmTMain.IstFrmTMain

    '単位選択の状態の格納（Trueなら入力時はSI、FalseならCGS）
    _InputTani = _IstFrmTMain.IsInputTani

    '単位選択の状態の格納（Trueならレポ印刷時はSI、FalseならCGS）
    _PrintTani = FrmTSub.IstFrmTSub.IsPrintTani

  End Sub

  ''' <summary>
  ''' The Shijisen value decides which group is filled and made visible: 0 selects the rope group
  ''' and 1 the power-line group. Any other value runs neither view method, so no placeholders are
  ''' filled.
  ''' </summary>
  Private Sub ARptTSubShijisen_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

    'PL CSの表示の有無

    Select Case _IstFrmTMain.InputValueData.Shijisen
      Case 0
        Me.ShijisenWR_View()
      Case 1
        Me.ShijisenPL_View()
    End Select


  End Sub

  ''' <summary>
  ''' Fills the rope group by substituting row values into the placeholders designed into each text
  ''' box, so it must run only once per report instance.
  ''' </summary>
  Private Sub ShijisenWR_View()
    Dim DanseikeisuuStr As String
    Dim wrdr As DataRow = _IstFrmTMain.InputValueData.Shijisen_WR

    '印刷設定をチェック
    ' ""内に表示する項目を記述
    ' @で文字置き換え可能
    ' detail:TextBox
    ' footer:Textbox,Line,Box,Shape,Image,Chart

    ' グループ製作
    ' Section-Properties-GroupKeepTogether：なるべく１ページに納める設定(グループ単位)
    ' Section-Properties-CanShrink：使用しないところを省略する設定（Detail単位）
    '  標準機能を使うため、すべてのTextBoxでCanShrinkをTrueにする必要あり
    '
    '  false：なるべく指定位置にサブレポート(印刷する場所を取ってレイアウトする)
    '  true:詰めてレイアウトされる

    ' 表示
    Me.glpShijisenWR.Visible = True

    ' 項目名
    Me.txtShiyouJyoukenTitle.Text = Me.txtShiyouJyoukenTitle.Text.Replace("@@@", "ロープ")

    ' データ設定

    ' ロープ　種別
    Me.txtWrSyubetsu.Text = wrdr("種別").ToString()

    ' ロープ　線種
    Me.txtWrSenSyubetsu.Text = wrdr("線種").ToString().Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種")
    ' Line-type codes map through chained replacements: 0 becomes empty and 1 to 5 become kind
    ' names. A code of 0 or an empty value therefore leaves an empty string, and a dash is shown
    ' instead.
    If String.IsNullOrEmpty(Me.txtWrSenSyubetsu.Text) Then
      Me.txtWrSenSyubetsu.Text = "―――"
    End If

    ' 各単位切り替え
    DanseikeisuuStr = ""

    ' SI input is stored in kN/mm², while CGS input is stored in units of 10³ kgf/mm². That is why
    ' the CGS value is multiplied by 1000 before converting to SI, and the converted CGS value is
    ' divided by 1000 for printing.
    If _InputTani Then
      '入力がSI
      If _PrintTani Then
        ' 1b_印刷SI
        DanseikeisuuStr = _IstFrmTMain.InputValueData.Shijisen_WRDanseiKeisuu & " [kN/mm² ]"
      Else
        ' 1c_印刷CGS
        Dim danseiKeisuuKgf As Double = CDbl(Gslsn08.Sys.ConvertSn.TaniTrans(CDec(_IstFrmTMain.InputValueData.Shijisen_WRDanseiKeisuu), Gslsn08.Sys.ConvertSn.TaniTrans_Type._kNmm2_kgfmm2)) / 1000.0#
        ' Three decimals in 10³ units: a converted result of 20394 prints as "20.394 × 10³
        ' [kgf/mm²]".
        DanseikeisuuStr = danseiKeisuuKgf.ToString("0.000") & " × 10³ [kgf/mm²]"
      End If

    Else
      ' CGS時
      If _PrintTani Then
        ' 2b_印刷SI
        DanseikeisuuStr = CDbl(Gslsn08.Sys.ConvertSn.TaniTrans(CDec(_IstFrmTMain.InputValueData.Shijisen_WRDanseiKeisuu) * 1000, Gslsn08.Sys.ConvertSn.TaniTrans_Type._kgfmm2_kNmm2)).ToString("0.00") & " [kN/mm² ]"
      Else
        ' 2c_印刷CGS
        DanseikeisuuStr = _IstFrmTMain.InputValueData.Shijisen_WRDanseiKeisuu & "× 10³ [kgf/mm²]"
      End If

    End If

    Me.txtWrDanseikeisuu.Text = DanseikeisuuStr

    ' ロープ径
    Me.txtWrKei.Text = Me.txtWrKei.Text.Replace("@", wrdr("径").ToString())

    ' 上層素線径
    Me.txtWrJyousouSosenkei.Text = Me.txtWrJyousouSosenkei.Text.Replace("@", wrdr("上層素線径").ToString())

    ' 断面積
    Me.txtWrDanmenseki.Text = Me.txtWrDanmenseki.Text.Replace("@", wrdr("計算断面積").ToString())

    ' 切断荷重
    If _PrintTani Then
      ' The breaking load is read from the column that matches the print unit. "@1" receives the
      ' value and "@@@" receives the unit label.
      Me.txtWrSetsudanKajyuu.Text = Me.txtWrSetsudanKajyuu.Text.Replace("@1", wrdr("切断荷重_SI").ToString).Replace("@@@", "kN ")
    Else
      Me.txtWrSetsudanKajyuu.Text = Me.txtWrSetsudanKajyuu.Text.Replace("@1", wrdr("切断荷重_CGS").ToString).Replace("@@@", "kgf")
    End If
    ' 単位重量
    Me.txtWrTaniWeight.Text = Me.txtWrTaniWeight.Text.Replace("@1", wrdr("単位重量").ToString())
  End Sub

  ''' <summary>
  ''' Power-line counterpart of the rope view. Every unit-dependent value comes from a row column
  ''' chosen by the print unit alone, so the input unit is never consulted.
  ''' </summary>
  Private Sub ShijisenPL_View()
    Dim pldr As DataRow = _IstFrmTMain.InputValueData.Shijisen_PL

    '印刷設定をチェック
    ' ""内に表示する項目を記述
    ' @で文字置き換え可能
    ' detail:TextBox
    ' footer:Textbox,Line,Box,Shape,Image,Chart

    ' グループ製作
    ' Section-Properties-GroupKeepTogether：なるべく１ページに納める設定(グループ単位)
    ' Section-Properties-CanShrink：使用しないところを省略する設定（Detail単位）
    '  標準機能を使うため、すべてのTextBoxでCanShrinkをTrueにする必要あり
    '
    '  false：なるべく指定位置にサブレポート(印刷する場所を取ってレイアウトする)
    '  true:詰めてレイアウトされる

    ' 表示
    Me.glpShijisenPL.Visible = True

    ' 項目名
    Me.txtShiyouJyoukenTitle.Text = Me.txtShiyouJyoukenTitle.Text.Replace("@@@", "電力線")

    'データ設定

    ' 種別
    Me.txtPlSyubetsu.Text = pldr("種別").ToString()

    ' サイズ
    Me.txtPlSize.Text = Me.txtPlSize.Text.Replace("@", pldr("サイズ").ToString())

    ' 弾性係数
    If _PrintTani Then
      ' In SI the whole bracketed "[@@@/mm²]" placeholder is replaced. In CGS only "@@@" becomes
      ' kgf, which keeps the template's "/mm²".
      Me.txtPlDanseikeisuu.Text = Me.txtPlDanseikeisuu.Text.Replace("@1", pldr("弾性係数_SI").ToString).Replace("[@@@/mm²]", "[kN/mm² ]")
    Else
      Me.txtPlDanseikeisuu.Text = Me.txtPlDanseikeisuu.Text.Replace("@1", pldr("弾性係数_CGS").ToString).Replace("@@@", "kgf")
    End If

    ' 線膨張係数
    Me.txtPlSenBoutyouKeisuu.Text = Me.txtPlSenBoutyouKeisuu.Text.Replace("@", (CDbl(pldr("線膨張係数")) * 1000000).ToString("0.00"))

    ' 断面積
    Me.txtPlDanmenseki.Text = Me.txtPlDanmenseki.Text.Replace("@", pldr("合計断面積").ToString())

    ' 直径
    Me.txtPlChokkei.Text = Me.txtPlChokkei.Text.Replace("@", pldr("直径").ToString())

    ' 単位重量
    Me.txtPlTaniWeight.Text = Me.txtPlTaniWeight.Text.Replace("@", pldr("重量").ToString())

    ' 張力
    If _PrintTani Then
      ' Tension follows the same pattern as the rope breaking load: the SI or CGS column goes into
      ' "@1" and its unit label goes into "@@@".
      Me.txtPlTension.Text = Me.txtPlTension.Text.Replace("@1", pldr("張力_SI").ToString).Replace("@@@", "kN ")
    Else
      Me.txtPlTension.Text = Me.txtPlTension.Text.Replace("@1", pldr("張力_CGS").ToString).Replace("@@@", "kgf")
    End If

  End Sub

End Class
