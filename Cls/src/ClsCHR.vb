''' <summary>
''' 連続径間の計算結果と帳票の位置表示を保持するクラス
''' </summary>
''' <remarks>インスタンスは作らない。すべて Shared。</remarks>
Public Class ClsCHR

    Private Sub New()
    End Sub

    ''' <summary>
    ''' 初期張力計算(ClsCalcR.CalcInitialTension)の結果
    ''' </summary>
    ''' <remarks>
    ''' 前半は計算側(ClsCalcR)が返す名前。後半は画面側(FrmRMain.CalcStart, FrmRSub)が判定する名前で、
    ''' それぞれが受け持つ計算結果と同じ値にしてある。
    ''' </remarks>
    Public Enum CalcResult
        '計算側
        Complete                        '正常終了
        Exception                       '計算中の例外
        DivideByZeroException           '入力データの読込み失敗(J01 が 0～2 以外)
        OverflowExceptionNaN            '水平張力が求まらない(2次方程式の解が NaN)
        ShijiT_ZoukaritsuHuge           '張力増加率が大きく、初期張力が求まらない
        MaxShijiTensionSmall            '最大支持点張力が小さく、支持線張力が求まらない
        CollisionWithObstacle_Si        '障害物と接触(SI)
        CollisionWithObstacle_Cgs       '障害物と接触(CGS)
        CollisionWithObstacle_SiCgs     '障害物と接触(SI・CGS とも)
        DakikakuImaginaryNumber         '抱角が虚数になる
        '画面側(計算側に対応する値の無いもの。そのまま結果画面へ進む)
        Rope_WireAndPowerDataNothinng_SG
        CalcRope_RopeDataNothinng_SG
        CalcPowerLine_PowerLineDataNothinng_SG
        '画面側(計算側と同じ値)
        Normal = Complete                               '結果画面へ
        CalcAbort = Exception                           '中止
        InputValueError = DivideByZeroException         '中止
        ChokusenKN_Error_SG = OverflowExceptionNaN      '水平張力計算エラー
        S02DataNothinng_SG = ShijiT_ZoukaritsuHuge      '初期張力計算エラー(張力増加率へ)
        S03DataNothinng_SG = MaxShijiTensionSmall       '初期張力計算エラー(最大支持点張力へ)
        SessyokuKentouNotOK = CollisionWithObstacle_Si  '接触(SI の検討表を表示)
        SessyokuKentouOK = CollisionWithObstacle_Cgs    '接触(CGS の検討表を表示)
        InitialTensionNotOK = CollisionWithObstacle_SiCgs '接触(入力単位の検討表を表示)
    End Enum

#Region "帳票の位置表示"
    ''' <summary>１段に並ぶ径間の数(鉄塔の列は 21、径間は 20)</summary>
    Private Const POS_BAND_SPAN As Integer = 20
    ''' <summary>１径間(鉄塔の列の間隔 0.49inch = 35.3pt)に当たる記号の数(位置表示の書体「ＭＳ 明朝」の半角は 0.5em、10pt の "=" "~" は 5pt)</summary>
    Private Const POS_SPAN_MARK As Integer = 7
    ''' <summary>１径間に当たる空白の数(10pt の空白も 5pt。35.3pt / 5pt)</summary>
    Private Const POS_SPAN_SPACE As Double = 7.05
    ''' <summary>列の端から鉄塔(列の中央、17pt)までの空白(4 つで 20pt)</summary>
    Private Const POS_LEAD As String = "    "
    ''' <summary>吊金車(付け線)が架かっている径間の記号</summary>
    Private Const POS_TSUKE As Char = "="c
    ''' <summary>引き線が架かっている径間の記号</summary>
    Private Const POS_HIKI As Char = "~"c

    ''' <summary>段の全径間に吊金車(付け線)が架かっている位置表示</summary>
    Public Shared ReadOnly CwPosAllTsuke As String = POS_LEAD & StrDup(POS_BAND_SPAN * POS_SPAN_MARK, POS_TSUKE)
    ''' <summary>段の全径間に引き線が架かっている位置表示(延線時)</summary>
    Public Shared ReadOnly CwPosAllHiki As String = POS_LEAD & StrDup(POS_BAND_SPAN * POS_SPAN_MARK, POS_HIKI)

    ''' <summary>
    ''' 吊金車展開時の位置表示
    ''' </summary>
    ''' <param name="i">状態番号(段の始めの鉄塔から数えた、先端が達した鉄塔の番号)</param>
    ''' <remarks>始めの鉄塔から i 径間に吊金車が架かっている。</remarks>
    Public Shared Function CwPosTT(ByVal i As Integer) As String
        Return POS_LEAD & StrDup(i * POS_SPAN_MARK, POS_TSUKE)
    End Function

    ''' <summary>
    ''' 延線時の位置表示
    ''' </summary>
    ''' <param name="i">状態番号</param>
    ''' <remarks>始めの鉄塔から i 径間は付け線、その先の段の終わりまでは引き線。</remarks>
    Public Shared Function CwPosEN(ByVal i As Integer) As String
        Return CwPosTT(i) & StrDup(Math.Max(POS_BAND_SPAN - i, 0) * POS_SPAN_MARK, POS_HIKI)
    End Function

    ''' <summary>
    ''' 吊金車回収時の位置表示
    ''' </summary>
    ''' <param name="i">状態番号</param>
    ''' <remarks>始めの鉄塔から i 径間は回収済み(空白)、その先の段の終わりまでは吊金車が残る。</remarks>
    Public Shared Function CwPosTK(ByVal i As Integer) As String
        Return POS_LEAD & Space(CInt(i * POS_SPAN_SPACE)) & StrDup(Math.Max(POS_BAND_SPAN - i, 0) * POS_SPAN_MARK, POS_TSUKE)
    End Function
#End Region

End Class
