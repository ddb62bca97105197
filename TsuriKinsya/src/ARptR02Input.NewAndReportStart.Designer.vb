Partial Public Class ARptR02Input
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Friend WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsurikinDanmenseki As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShijikiWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFEWeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFEWeightOther As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFEWeightAll As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsurikinSpace As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMaxShijiTension As DataDynamics.ActiveReports.TextBox

    Public Sub New()
        InitializeComponent()
        _IstFrmRMain = FrmRMain.IstFrmRMain
        _IstFrmRsub = FrmRSub.IstFrmRSub
        _IstInputData = _IstFrmRMain.InputValueData
        _IstCalcR = _IstFrmRMain.IstCalcR
        _PrintTani = _IstFrmRsub.IsPrintTani
        LineInfoinitialize()
        _dlgWait = dlgWait.IstDialogWait
    End Sub

    Private Sub ARptR02Input_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        If _dlgWait IsNot Nothing Then
            _dlgWait.MaxJyoutaiCount = 5
        End If
        txtTime.Text = Gslsn08.Sys.ConvertSn.DateTimeJpn()
        If _dlgWait IsNot Nothing Then _dlgWait.NowCount(1)
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                txtKentouJyoutai.Text = "<< 吊 金 車 展 開 時 >>"
            Case ParamJyoutai.Ensen
                If _IstInputData.ENS02_HikisenRD = 0 Then
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString() & ") ← "
                Else
                    txtKentouJyoutai.Text = "<< 引き線(" & _IstInputData.ENS02_HikisenDr("合成種別名").ToString() & ") ← "
                End If
                If _IstInputData.ENS02_TsukesenRD = 0 Then
                    txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString() & ") 延 線 時 >>"
                Else
                    txtKentouJyoutai.Text &= "付け線(" & _IstInputData.ENS02_TsukesenDr("合成種別名").ToString() & ") 延 線 時 >>"
                End If
            Case ParamJyoutai.Kaisyuu
                txtKentouJyoutai.Text = "<< 吊 金 車 回 収 時 >>"
        End Select
        If _dlgWait IsNot Nothing Then _dlgWait.NowCount(2)
        txtLineNameTCount.Text = txtLineNameTCount.Text.Replace("@1", _IstFrmRMain.LineName).Replace("@2", (_IstFrmRMain.DtEnsen.Rows.Count - 1).ToString())
        If _dlgWait IsNot Nothing Then _dlgWait.NowCount(3)
        SenSyubetsuView()
        If _dlgWait IsNot Nothing Then _dlgWait.NowCount(4)
        SekouJyoukenView()
        If _dlgWait IsNot Nothing Then _dlgWait.NowCount(5)
    End Sub

    Private Sub LineInfoinitialize()
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                _drShijisen = _IstInputData.TTS02_ShijisenDr
                _ShijisenRD = _IstInputData.TTS02_ShijisenRD
                If _IstInputData.KentouTani Then
                    If _PrintTani Then
                        _ShijisenDanseiKeisuu = _IstInputData.TTS02_ShijisenDanseikeisuu
                    Else
                        _ShijisenDanseiKeisuu = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TTS02_ShijisenDanseikeisuu), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                    End If
                ElseIf _PrintTani Then
                    _ShijisenDanseiKeisuu = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TTS02_ShijisenDanseikeisuu) * 1000, Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                Else
                    _ShijisenDanseiKeisuu = (Convert.ToDecimal(_IstInputData.TTS02_ShijisenDanseikeisuu) * 1000).ToString("0")
                End If
                _ShijisenTensionZoukaritsu = _IstInputData.TTS02_ShijisenTensionZoukaritsu
                _drHuzokusen = _IstInputData.TTS02_HuzokusenDr
                _HuzokusenRD = _IstInputData.TTS02_HuzokusenRDN
                If _IstInputData.KentouTani Then
                    If _PrintTani Then
                        _HuzokusenIniTension = _IstInputData.TTS02_HuzokusenIniTension
                    Else
                        _HuzokusenIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TTS02_HuzokusenIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                    End If
                ElseIf _PrintTani Then
                    _HuzokusenIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TTS02_HuzokusenIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                Else
                    _HuzokusenIniTension = _IstInputData.TTS02_HuzokusenIniTension
                End If
                _HuzokusenTensionZoukaritsu = _IstInputData.TTS02_HuzokusenTensionZoukaryou
                _drRenketsuRope = _IstInputData.TTS02_RenketsuRopeDr
                If _IstInputData.KentouTani Then
                    If _PrintTani Then
                        _RenketsuRopeIniTension = _IstInputData.TTS02_RenketsuRopeIniTension
                    Else
                        _RenketsuRopeIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TTS02_RenketsuRopeIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                    End If
                ElseIf _PrintTani Then
                    _RenketsuRopeIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TTS02_RenketsuRopeIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                Else
                    _RenketsuRopeIniTension = _IstInputData.TTS02_RenketsuRopeIniTension
                End If
                _RenketsuRopeTensionZoukaritsu = _IstInputData.TTS02_RenketsuRopeTensionZoukaritsu
                _drHikisen = Nothing
                _HikisenRD = 0
            Case ParamJyoutai.Ensen
                _drShijisen = _IstInputData.ENS02_ShijisenDr
                _ShijisenRD = _IstInputData.ENS02_ShijisenRD
                If _IstInputData.KentouTani Then
                    If _PrintTani Then
                        _ShijisenDanseiKeisuu = _IstInputData.ENS02_ShijisenDanseikeisuu
                    Else
                        _ShijisenDanseiKeisuu = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.ENS02_ShijisenDanseikeisuu), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                    End If
                ElseIf _PrintTani Then
                    _ShijisenDanseiKeisuu = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.ENS02_ShijisenDanseikeisuu) * 1000, Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                Else
                    _ShijisenDanseiKeisuu = (Convert.ToDecimal(_IstInputData.ENS02_ShijisenDanseikeisuu) * 1000).ToString("0")
                End If
                _ShijisenTensionZoukaritsu = _IstInputData.ENS02_ShijisenTensionZoukaritsu
                _drHuzokusen = _IstInputData.ENS02_TsukesenDr
                _HuzokusenRD = _IstInputData.ENS02_TsukesenRD
                If _IstInputData.KentouTani Then
                    If _PrintTani Then
                        _HuzokusenIniTension = _IstInputData.ENS02_TsukesenIniTension
                    Else
                        _HuzokusenIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.ENS02_TsukesenIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                    End If
                ElseIf _PrintTani Then
                    _HuzokusenIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.ENS02_TsukesenIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                Else
                    _HuzokusenIniTension = _IstInputData.ENS02_TsukesenIniTension
                End If
                _HuzokusenTensionZoukaritsu = _IstInputData.ENS02_TsukesenTensionZoukaryou
                _drRenketsuRope = _IstInputData.ENS02_RenketsuRopeDr
                _RenketsuRopeRN = _IstInputData.ENS02_RenketsuRopeRN
                _drHikisen = _IstInputData.ENS02_HikisenDr
                _HikisenRD = _IstInputData.ENS02_HikisenRD
            Case ParamJyoutai.Kaisyuu
                _drShijisen = _IstInputData.TKS02_ShijisenDr
                _ShijisenRD = _IstInputData.TKS02_ShijisenRD
                If _IstInputData.KentouTani Then
                    If _PrintTani Then
                        _ShijisenDanseiKeisuu = _IstInputData.TKS02_ShijisenDanseikeisuu
                    Else
                        _ShijisenDanseiKeisuu = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TKS02_ShijisenDanseikeisuu), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                    End If
                ElseIf _PrintTani Then
                    _ShijisenDanseiKeisuu = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TKS02_ShijisenDanseikeisuu) * 1000, Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                Else
                    _ShijisenDanseiKeisuu = (Convert.ToDecimal(_IstInputData.TKS02_ShijisenDanseikeisuu) * 1000).ToString("0")
                End If
                _ShijisenTensionZoukaritsu = _IstInputData.TKS02_ShijisenTensionZoukaritsu
                _drHuzokusen = _IstInputData.TKS02_HuzokusenDr
                _HuzokusenRD = _IstInputData.TKS02_HuzokusenRDN
                If _IstInputData.KentouTani Then
                    If _PrintTani Then
                        _HuzokusenIniTension = _IstInputData.TKS02_HuzokusenIniTension
                    Else
                        _HuzokusenIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TKS02_HuzokusenIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                    End If
                ElseIf _PrintTani Then
                    _HuzokusenIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TKS02_HuzokusenIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                Else
                    _HuzokusenIniTension = _IstInputData.TKS02_HuzokusenIniTension
                End If
                _HuzokusenTensionZoukaritsu = _IstInputData.TKS02_HuzokusenTensionZoukaryou
                _drRenketsuRope = _IstInputData.TKS02_RenketsuRopeDr
                If _IstInputData.KentouTani Then
                    If _PrintTani Then
                        _RenketsuRopeIniTension = _IstInputData.TKS02_RenketsuRopeIniTension
                    Else
                        _RenketsuRopeIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TKS02_RenketsuRopeIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kN_kgf).ToString("0")
                    End If
                ElseIf _PrintTani Then
                    _RenketsuRopeIniTension = Gslsn08.Sys.ConvertSn.TaniTrans(Convert.ToDecimal(_IstInputData.TKS02_RenketsuRopeIniTension), Gslsn08.Sys.ConvertSn.TaniTrans_Type.kgf_kN).ToString("0.00")
                Else
                    _RenketsuRopeIniTension = _IstInputData.TKS02_RenketsuRopeIniTension
                End If
                _RenketsuRopeTensionZoukaritsu = _IstInputData.TKS02_RenketsuRopeTensionZoukaritsu
                _drHikisen = Nothing
                _HikisenRD = 0
        End Select
    End Sub

    Private Sub SenSyubetsuView()
        txtColumnSetsudanKajyuu.Text = txtColumnSetsudanKajyuu.Text.Replace("@@@", Gslsn08.Sys.MathSn.MyIIF(_PrintTani, "kN", "kgf"))
        txtColumnDanseiKeisuu.Text = txtColumnDanseiKeisuu.Text.Replace("@@@", Gslsn08.Sys.MathSn.MyIIF(_PrintTani, "kN", "kgf"))
        txtColumnIniTension.Text = txtColumnIniTension.Text.Replace("@@@", Gslsn08.Sys.MathSn.MyIIF(_PrintTani, "kN", "kgf"))
        Select Case _IstInputData.J01_jyoutai
            Case ParamJyoutai.Tenkai
                txtRowHuzokusen.Text = "付　属　線"
            Case ParamJyoutai.Ensen
                txtRowHuzokusen.Text = "付　け　線"
                txtRenketsuRopeTensionZoukaritsu.Text = "―――"
                txtRenketsuRopeIniTension.Text = "―――"
                For Each ctl As DataDynamics.ActiveReports.ARControl In Detail.Controls
                    If ctl.Tag IsNot Nothing AndAlso ctl.Tag.ToString().Contains("延線時専用") Then
                        ctl.Visible = True
                    End If
                Next
            Case ParamJyoutai.Kaisyuu
                txtRowHuzokusen.Text = "付　属　線"
        End Select
        If _ShijisenRD = 0 Then
            txtShijisenRD.Text = "ロープ"
            txtShijisenName.Text = _drShijisen("合成種別名").ToString()
            txtShijisenTaniWeight.Text = Convert.ToDecimal(_drShijisen("単位重量")).ToString("0.00000")
            txtShijisenChokkei.Text = Convert.ToDecimal(_drShijisen("径")).ToString("0.00")
            txtShijisenDanmenseki.Text = Convert.ToDecimal(_drShijisen("計算断面積")).ToString("0.000")
            If _PrintTani Then
                txtShijisenSetsudanKajyuu.Text = _drShijisen("切断荷重_SI").ToString()
            Else
                txtShijisenSetsudanKajyuu.Text = _drShijisen("切断荷重_CGS").ToString()
            End If
        Else
            txtShijisenRD.Text = "電力線"
            txtShijisenName.Text = _drShijisen("合成種別名").ToString()
            txtShijisenTaniWeight.Text = _drShijisen("重量").ToString()
            txtShijisenChokkei.Text = _drShijisen("直径").ToString()
            txtShijisenDanmenseki.Text = _drShijisen("合計断面積").ToString()
            If _PrintTani Then
                txtShijisenSetsudanKajyuu.Text = _drShijisen("張力_SI").ToString()
            Else
                txtShijisenSetsudanKajyuu.Text = _drShijisen("張力_CGS").ToString()
            End If
        End If
        txtShijisenDanseiKeisuu.Text = _ShijisenDanseiKeisuu
        txtShijisenTensionZoukaritsu.Text = _ShijisenTensionZoukaritsu
        If _HuzokusenRD = 0 Then
            txtHuzokusenRD.Text = "ロープ"
            txtHuzokusenName.Text = _drHuzokusen("合成種別名").ToString()
            txtHuzokusenTaniWeight.Text = Convert.ToDecimal(_drHuzokusen("単位重量")).ToString("0.00000")
            txtHuzokusenChokkei.Text = Convert.ToDecimal(_drHuzokusen("径")).ToString("0.00")
            txtHuzokusenDanmenseki.Text = Convert.ToDecimal(_drHuzokusen("計算断面積")).ToString("0.000")
            If _PrintTani Then
                txtHuzokusenSetsudanKajyuu.Text = _drHuzokusen("切断荷重_SI").ToString()
            Else
                txtHuzokusenSetsudanKajyuu.Text = _drHuzokusen("切断荷重_CGS").ToString()
            End If
            txtHuzokusenIniTension.Text = _HuzokusenIniTension
            txtHuzokusenTensionZoukaritsu.Text = _HuzokusenTensionZoukaritsu
        ElseIf _HuzokusenRD = 1 Then
            txtHuzokusenRD.Text = "電力線"
            txtHuzokusenName.Text = _drHuzokusen("合成種別名").ToString()
            txtHuzokusenTaniWeight.Text = _drHuzokusen("重量").ToString()
            txtHuzokusenChokkei.Text = _drHuzokusen("直径").ToString()
            txtHuzokusenDanmenseki.Text = _drHuzokusen("合計断面積").ToString()
            If _PrintTani Then
                txtHuzokusenSetsudanKajyuu.Text = _drHuzokusen("張力_SI").ToString()
            Else
                txtHuzokusenSetsudanKajyuu.Text = _drHuzokusen("張力_CGS").ToString()
            End If
            txtHuzokusenIniTension.Text = _HuzokusenIniTension
            txtHuzokusenTensionZoukaritsu.Text = _HuzokusenTensionZoukaritsu
        Else
            txtHuzokusenRD.Text = "無　し"
            txtHuzokusenName.Text = "―――"
            txtHuzokusenTaniWeight.Text = "―――"
            txtHuzokusenChokkei.Text = "―――"
            txtHuzokusenDanmenseki.Text = "―――"
            txtHuzokusenSetsudanKajyuu.Text = "―――"
            txtHuzokusenIniTension.Text = "―――"
            txtHuzokusenTensionZoukaritsu.Text = "―――"
        End If
        If _RenketsuRopeRN = 0 Then
            txtRenketsuRopeRD.Text = "ロープ"
            txtRenketsuRopeName.Text = _drRenketsuRope("合成種別名").ToString()
            txtRenketsuRopeTaniWeight.Text = Convert.ToDecimal(_drRenketsuRope("単位重量")).ToString("0.00000")
            txtRenketsuRopeChokkei.Text = Convert.ToDecimal(_drRenketsuRope("径")).ToString("0.00")
            txtRenketsuRopeDanmenseki.Text = Convert.ToDecimal(_drRenketsuRope("計算断面積")).ToString("0.000")
            If _PrintTani Then
                txtRenketsuRopeSetsudanKajyuu.Text = _drRenketsuRope("切断荷重_SI").ToString()
            Else
                txtRenketsuRopeSetsudanKajyuu.Text = _drRenketsuRope("切断荷重_CGS").ToString()
            End If
            If _IstInputData.J01_jyoutai = ParamJyoutai.Ensen Then
                txtRenketsuRopeIniTension.Text = "―――"
                txtRenketsuRopeTensionZoukaritsu.Text = "―――"
            Else
                txtRenketsuRopeIniTension.Text = _RenketsuRopeIniTension
                txtRenketsuRopeTensionZoukaritsu.Text = _RenketsuRopeTensionZoukaritsu
            End If
        Else
            txtRenketsuRopeRD.Text = "無　し"
            txtRenketsuRopeName.Text = "―――"
            txtRenketsuRopeTaniWeight.Text = "―――"
            txtRenketsuRopeChokkei.Text = "―――"
            txtRenketsuRopeDanmenseki.Text = "―――"
            txtRenketsuRopeSetsudanKajyuu.Text = "―――"
            txtRenketsuRopeIniTension.Text = "―――"
            txtRenketsuRopeTensionZoukaritsu.Text = "―――"
        End If
        If _IstInputData.J01_jyoutai = ParamJyoutai.Ensen Then
            txtHikisenRD.Visible = True
            txtHikisenName.Visible = True
            txtHikisenTaniWeight.Visible = True
            txtHikisenChokkei.Visible = True
            txtHikisenDanmenseki.Visible = True
            txtHikisenSetsudanKajyuu.Visible = True
            txtHikisenDanseiKeisuu.Visible = True
            txtHikisenIniTension.Visible = True
            txtHikisenTensionZoukaritsu.Visible = True
            If _HikisenRD = 0 Then
                txtHikisenRD.Text = "ロープ"
                txtHikisenName.Text = _drHikisen("合成種別名").ToString()
                txtHikisenTaniWeight.Text = Convert.ToDecimal(_drHikisen("単位重量")).ToString("0.00000")
                txtHikisenChokkei.Text = Convert.ToDecimal(_drHikisen("径")).ToString("0.00")
                txtHikisenDanmenseki.Text = Convert.ToDecimal(_drHikisen("計算断面積")).ToString("0.000")
                If _PrintTani Then
                    txtHikisenSetsudanKajyuu.Text = _drHikisen("切断荷重_SI").ToString()
                Else
                    txtHikisenSetsudanKajyuu.Text = _drHikisen("切断荷重_CGS").ToString()
                End If
            Else
                txtHikisenRD.Text = "電力線"
                txtHikisenName.Text = _drHikisen("合成種別名").ToString()
                txtHikisenTaniWeight.Text = _drHikisen("重量").ToString()
                txtHikisenChokkei.Text = _drHikisen("直径").ToString()
                txtHikisenDanmenseki.Text = _drHikisen("合計断面積").ToString()
                If _PrintTani Then
                    txtHikisenSetsudanKajyuu.Text = _drHikisen("張力_SI").ToString()
                Else
                    txtHikisenSetsudanKajyuu.Text = _drHikisen("張力_CGS").ToString()
                End If
            End If
        End If
    End Sub
End Class
