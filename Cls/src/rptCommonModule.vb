''' <summary>
''' 帳票共通の値
''' </summary>
Public Module rptCommonModule

    ''' <summary>
    ''' 検討状態(J01_jyoutai)
    ''' </summary>
    Public Enum ParamJyoutai
        Tenkai      '吊金車展開時
        Ensen       '延線時
        Kaisyuu     '吊金車回収時
    End Enum

    ''' <summary>検討状態(J01_jyoutai)：吊金車展開時</summary>
    Public Const gOrderTensyu As Integer = ParamJyoutai.Tenkai
    ''' <summary>検討状態(J01_jyoutai)：延線時</summary>
    Public Const gOrderEnsen As Integer = ParamJyoutai.Ensen
    ''' <summary>検討状態(J01_jyoutai)：吊金車回収時</summary>
    Public Const gOrderKaisyuu As Integer = ParamJyoutai.Kaisyuu

End Module
