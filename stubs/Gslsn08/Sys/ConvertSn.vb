'************************************************************************************
' Gslsn08.Sys.ConvertSn の代替 (共通ライブラリの変換機能)
' 呼び出し元が使うメンバーのみ: 単位変換 (TaniTrans)、日本語の日時文字列、
' DataGridViewRow から連結先 DataRow への変換。
'************************************************************************************
Namespace Gslsn08.Sys

    ''' <summary>
    ''' 変換機能
    ''' </summary>
    Public NotInheritable Class ConvertSn

        ''' <summary>
        ''' 重力加速度 (m/s²)。1 kgf = 9.80665 N
        ''' </summary>
        Private Const Gravity As Decimal = 9.80665D

        ''' <summary>
        ''' 変換の種類。換算は CGS→SI (× g/1000) と SI→CGS (× 1000/g) の二つだけで、
        ''' 種類は向きを選ぶ。張力 kgf↔kN、単位重量 kg/km↔N/m、弾性係数 kgf/mm²↔kN/mm² は同じ係数。
        ''' </summary>
        Public Enum TaniTrans_Type
            ''' <summary>CGS → SI (重量・荷重)</summary>
            WeightYoko
            ''' <summary>SI → CGS (入力値を CGS へ)</summary>
            Young
            ''' <summary>CGS → SI</summary>
            T2SI
            ''' <summary>SI → CGS</summary>
            SI2T
            ''' <summary>kgf → kN</summary>
            kgfToKN
            ''' <summary>kN → kgf</summary>
            KNTokgf
            ''' <summary>kgf → kN</summary>
            kgf_kN
            ''' <summary>kN → kgf</summary>
            kN_kgf
            ''' <summary>kgf/mm² → kN/mm²</summary>
            _kgfmm2_kNmm2
            ''' <summary>kN/mm² → kgf/mm²</summary>
            _kNmm2_kgfmm2
            ''' <summary>CGS → SI</summary>
            KG_S_TO_N_S
            ''' <summary>CGS → SI</summary>
            CgsToSi
            ''' <summary>CGS → SI</summary>
            KG2N
            ''' <summary>kN → kgf (名前と逆向きだが、呼び出し側はこの向きで使う)</summary>
            Ton_None
            ''' <summary>kgf → kN (名前と逆向きだが、呼び出し側はこの向きで使う)</summary>
            kN_None
        End Enum

        Private Sub New()
        End Sub

        ''' <summary>
        ''' 単位変換。丸めは行わない (書式は呼び出し側で付ける)
        ''' </summary>
        ''' <param name="value">変換する値</param>
        ''' <param name="type">変換の種類</param>
        ''' <returns>変換後の値</returns>
        Public Shared Function TaniTrans(ByVal value As Decimal, ByVal type As TaniTrans_Type) As Decimal
            Select Case type
                Case TaniTrans_Type.Young, TaniTrans_Type.SI2T, TaniTrans_Type.KNTokgf, TaniTrans_Type.kN_kgf,
                     TaniTrans_Type._kNmm2_kgfmm2, TaniTrans_Type.Ton_None
                    'SI → CGS (例: 10 kN → 1019.72 kgf)
                    Return value * 1000D / Gravity
                Case Else
                    'CGS → SI (例: 1000 kgf → 9.80665 kN)
                    Return value * Gravity / 1000D
            End Select
        End Function

        ''' <summary>
        ''' 現在の日時を日本の書式で返す (帳票の印刷日時)。
        ''' 帳票見出しの txtTime 欄 (幅 1.8 インチ、9.75pt) に 1 行で収まる長さにする
        ''' </summary>
        ''' <returns>例: 2024/04/01 13:05</returns>
        Public Shared Function DateTimeJpn() As String
            Return DateTime.Now.ToString("yyyy/MM/dd HH:mm", Globalization.CultureInfo.GetCultureInfo("ja-JP"))
        End Function

        ''' <summary>
        ''' DataGridViewRow の連結先の DataRow を返す
        ''' </summary>
        ''' <param name="row">DataTable に連結された DataGridView の行</param>
        ''' <returns>行の DataRowView.Row</returns>
        Public Shared Function ConversionFromDgrToDr(ByVal row As DataGridViewRow) As DataRow
            Return DirectCast(row.DataBoundItem, DataRowView).Row
        End Function

    End Class

End Namespace
