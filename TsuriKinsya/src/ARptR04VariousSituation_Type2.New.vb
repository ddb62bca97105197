' Report constructor that, after building its layout, collects the printed data from instances
' exposed on the FrmRMain, FrmRSub and dlgWait types, fetches each data table from the calculation
' object in the chosen print unit, then picks one direction field by the input's state.
Partial Public Class ARptR04VariousSituation_Type2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " メンバー変数の定義 "
    'フォームのインスタンス


    '入力ﾃﾞｰﾀのﾃﾞｰﾀｾｯﾄ
    '計算に使用するﾃﾞｰﾀｾｯﾄ


    'フィート、メートルの選択

    '遷緩曲線長さデータテーブル
    'α1データテーブル
    'α2データテーブル
    '速度データテーブル
    '速度データテーブル
    '動力データテーブル
    '引力データテーブル
    '速度最大データテーブル
    '動力最大データテーブル
    '引力最大データテーブル

    'データセットのレコードカウンタ
    Private _fetchCount As Integer = 0
    'データセットの全レコード数
    Private _MaxfetchCount As Integer

    'データセットの配列
    Private _TNo As Integer


#End Region

#Region " ActiveReport デザイナで生成されたコード "

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        ' _IstInputData and _IstCalcR are read from this main-form instance, so it must be set
        ' first.
        _IstFrmRMain = FrmRMain.IstFrmRMain
        _IstFrmRsub = FrmRSub.IstFrmRSub
        _IstInputData = _IstFrmRMain.InputValueData
        _IstCalcR = _IstFrmRMain.IstCalcR
        ' Read before the table fetches below, because each getter takes this unit value.
        _PrintTani = _IstFrmRsub.IsPrintTani
        _dtEnsen = _IstFrmRMain.DtEnsen
        _dtSia2 = _IstCalcR.DtSia2(_PrintTani)
        _dtSib2 = _IstCalcR.DtSib2(_PrintTani)
        _dtV2 = _IstCalcR.DtV2(_PrintTani)
        _dtSu2 = _IstCalcR.DtSu2(_PrintTani)
        _dtP2 = _IstCalcR.DtP2(_PrintTani)
        _dtFi2 = _IstCalcR.DtFi2(_PrintTani)
        _dtVM = _IstCalcR.DtVm(_PrintTani)
        _dtPM = _IstCalcR.DtPm(_PrintTani)
        _dtFiM = _IstCalcR.DtFim(_PrintTani)

        ' A state matching none of the three cases leaves _Houkou unchanged.
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                _Houkou = _IstInputData.TTS03_TenkaiHoukou
            Case ParamJyoutai.Ensen
                _Houkou = _IstInputData.ENS03_EnsenHoukou
            Case ParamJyoutai.Kaisyuu
                _Houkou = _IstInputData.TKS03_KaisyuuHoukou
        End Select

        _dlgWait = dlgWait.IstDialogWait
    End Sub

End Class
