''' <summary>
''' 連続径間の入力データ(ClsDataRenzoku)の値の名前を保持するクラス
''' </summary>
''' <remarks>インスタンスは作らない。</remarks>
Public Class ClsInputData

    Private Sub New()
    End Sub

    ''' <summary>
    ''' 検討状態(J01_jyoutai)。各状態の方向の入力項目の名前で呼ぶ。
    ''' </summary>
    Public Enum Jyoutai
        TTS03_TenkaiHoukou      '吊金車展開時
        ENS03_EnsenJyoutai      '延線時
        TKS04_KaisyuuJyoutai    '吊金車回収時
    End Enum

    ''' <summary>
    ''' 方向(TTS03_TenkaiHoukou, ENS03_EnsenHoukou, TKS03_KaisyuuHoukou)
    ''' </summary>
    Public Enum Houkou
        Kudari      '(D) ―――> (E)
        Nobori      '(D) <――― (E)
    End Enum

End Class
