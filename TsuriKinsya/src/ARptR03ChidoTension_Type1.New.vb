' Builds the report's state when it is constructed: it takes the main and sub form instances,
' reads the print unit from the sub form, and fetches every printed table except _dtEnsen from the
' calculation object for that unit.
Option Strict Off
Option Explicit On
Partial Public Class ARptR03ChidoTension_Type1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        Call InitializeComponent()

        _IstFrmRMain = FrmRMain.IstFrmRMain
        _IstFrmRsub = FrmRSub.IstFrmRSub

        ' Both values are read through _IstFrmRMain, so that instance must already be set.
        _IstInputData = _IstFrmRMain.InputValueData
        _IstCalcR = _IstFrmRMain.IstCalcR

        ' 単位取得
        _PrintTani = _IstFrmRsub.IsPrintTani

        ' 印刷対象データテーブル
        _dtEnsen = _IstFrmRMain.DtEnsen
        ' Each table is requested with the same _PrintTani, so _PrintTani must be read before
        ' these calls.
        _dtTsa2 = _IstCalcR.DtTsa2(_PrintTani)                  ' 発生単軸「径間・逆転距離と傾斜
        _dtTsb2 = _IstCalcR.DtTsb2(_PrintTani)                  ' 発生単軸「水平・垂直荷重
        _dtTo2 = _IstCalcR.DtTo2(_PrintTani)                    ' 発生両軸「水平・垂直荷重
        _dtDip2 = _IstCalcR.DtDip2(_PrintTani)                  ' 発生差し引き「水平・垂直荷重
        _dtR2 = _IstCalcR.DtR2(_PrintTani)                      ' 結果「水平・垂直荷重
        _dtD2M = _IstCalcR.DtD2m(_PrintTani)                    ' 計算条件「径間・逆転距離と傾斜M
        _dtL2M = _IstCalcR.DtL2m(_PrintTani)                    ' 結果「水平・垂直荷重

        _dlgWait = dlgWait.IstDialogWait

    End Sub

#End Region

End Class
