' Holds the inputs and results of a calculation, keeping each result table twice, once in CGS and
' once in SI units, and hands them out through read-only properties whose Boolean argument picks
' the SI table when True. InputDataGetMain copies the unit, arm and support-height options and the
' review state from the ClsDataRenzoku input into fields, then passes that input to one of three
' readers chosen by the state. ShijitenKouteisaHosei builds a one-column table from the _dtEnsen
' rows, using the arm and height-difference options read from the same input, and stores it in
' _dtHoseiShijiKouteisa. Every table property returns a copy, so callers never alter the stored
' results.
Partial Public Class ClsCalcR
    Implements IDisposable


    '計算出力用変数
    Private _dtHukaKeisuu As DataTable
    Private _dtIniTension As DataTable
    ''' <summary>
    ''' Read by DrIniTension, which expects row 0 to hold the SI values and row 1 the CGS values, so
    ''' at least two rows must exist before that property is used.
    ''' </summary>
    Private _dtIniTension_View As DataTable
    '次はCGSで出力　添字は変数のCGS/SIは点数分持つ '_Tani
    Private _dtTsa2_Cgs As DataTable
    ''' <summary>
    ''' Each _Cgs table here has an _Si partner below with the same stem, and the matching DtXxx(si)
    ''' property returns one of the pair; adding a result means adding both fields and setting both
    ''' before the property is read.
    ''' </summary>
    Private _dtTsb2_Cgs As DataTable
    Private _dtTo2_Cgs As DataTable
    Private _dtLx2_Cgs As DataTable
    Private _dtDip2_Cgs As DataTable
    Private _dtD2m_Cgs As DataTable
    Private _dtL2m_Cgs As DataTable
    Private _dtSyougaibutsuKentou_Cgs As DataTable
    Private _dtR2_Cgs As DataTable

    Private _dtSia2_Cgs As DataTable
    Private _dtSib2_Cgs As DataTable
    Private _dtV2_Cgs As DataTable
    Private _dtSu2_Cgs As DataTable
    Private _dtP2_Cgs As DataTable
    Private _dtFi2_Cgs As DataTable

    Private _dtVm_Cgs As DataTable
    Private _dtPm_Cgs As DataTable
    Private _dtFim_Cgs As DataTable

    '次はSIで出力　添字は変数のCGS/SIは点数分持つ '_Tani
    Private _dtTsa2_Si As DataTable
    Private _dtTsb2_Si As DataTable
    Private _dtTo2_Si As DataTable
    Private _dtLx2_Si As DataTable
    Private _dtDip2_Si As DataTable
    Private _dtD2m_Si As DataTable
    Private _dtL2m_Si As DataTable
    Private _dtSyougaibutsuKentou_Si As DataTable
    Private _dtR2_Si As DataTable

    Private _dtSia2_Si As DataTable
    Private _dtSib2_Si As DataTable
    Private _dtV2_Si As DataTable
    Private _dtSu2_Si As DataTable
    Private _dtP2_Si As DataTable
    Private _dtFi2_Si As DataTable

    Private _dtVm_Si As DataTable
    Private _dtPm_Si As DataTable
    Private _dtFim_Si As DataTable

    '補正支持点高低差
    Private _dtHoseiShijiKouteisa As DataTable
    '沿線
    Private _dtEnsen As DataTable

    '入力データセットクラス
    Private _IstMainInputData As ClsDataRenzoku

#Region "calcClassMember"
    '入力データを格納する計算中間クラスメンバー

    '計算実行に直接必要な変数群
    Private _Tani As Boolean '単位 CGS/SI

    ''' <summary>
    ''' Set from S01_EnsenShiyouArm in InputDataGetMain; ShijitenKouteisaHosei reads that input
    ''' property directly instead of this field.
    ''' </summary>
    Private _EnsenArm As Integer  '沿線 at単一径間で支持物の位置による扱い
    '入力値：  0:標準張=張り区間　1:引止め=張り区間＋隣径間, 2:支柱=張り径間＋隣径間, 3:未選択=標準張り区間
    '出力値：　0:標準張り=張り区間　1:引止め=張り線弧長, 2:支柱=張り線弧長
    '              3:未選択=標準張り区間, 4:単一径間=未選択=標準張り区間()
    Private _ShijitenHoseihou As Integer '入力値：支持点高低差の取り扱いに使用　0:径間最高の高さ　1:径間両端の高さの高い支持点高さ
    ''' <summary>
    ''' Set from S01_dtJyuudanDataCD in InputDataGetMain.
    ''' </summary>
    Private _dtC_Delta As DataTable '径間Aデータ径間調査済み


    '基調となる関数や値を保存
    '検討条件（通常検討:0 、強度、対地、相互、直・操、登大、登中
    Private _KentouJyoutai As Integer
    Private _ShijisenType As Integer   '0:支持線(引留めc1）、1:支持線(等高c2)
    Private _drShijisen As DataRow 'ShijisenTypeに対応する使用電線の項目をもつ行
    '検討対象の単位重量などを保存する　'KentouTani により CGS/SIを取り扱う
    Private _ShijiTaniWeight_CGS As Decimal
    Private _ShijiTaniWeight_SI As Decimal
    Private _ShijiChokkei As Decimal
    Private _ShijiDanmenseki As Decimal
    Private _ShijiSetsudanKajyuu_CGS As Decimal
    Private _ShijiSetsudanKajyuu_SI As Decimal
    Private _ShijiDanseiKeisuu_CGS As Decimal
    Private _ShijiDanseikeisuu_SI As Decimal
    Private _ShijiTensionZoukaritsu As Decimal
    '要計算　初期引張荷重の1.5、１倍を決定後定めて行く

    '編成デザインに係わらず存在している諸定数
    '付属線CH0 停止0,1 ならHuzoku=0
    Private _HuzokuType As Integer   '付属線 0:JRC7×2.0,1:JRC7×2.6,2:JRC7×2.9,3:JRC7×3.2
    Private _drHuzoku As DataRow
    Private _HuzokuTaniWeight_CGS As Decimal
    Private _HuzokuTaniWeight_SI As Decimal
    Private _HuzokuChokkei As Decimal
    Private _HuzokuDanmenseki As Decimal
    Private _HuzokuSetsudanKajyuu_CGS As Decimal
    Private _HuzokuSetsudanKajyuu_SI As Decimal
    Private _HuzokuIniTension_CGS As Decimal
    Private _HuzokuIniTension_SI As Decimal
    Private _huzokuTensionZoukaritsu As Decimal
    Private _RenketsuType As Integer   '連結線 0:ICC-A-240,1:600,2:810,3:ICC-A-TAC410（'H19は245が廃止でTAC410に統合　テープ410幅（20mm)）
    Private _drRenketsuWR As DataRow
    Private _RenketsuTaniWeight_CGS As Decimal
    Private _RenketsuTaniWeight_SI As Decimal
    Private _RenketsuChokkei As Decimal
    Private _RenketsuDanmenseki As Decimal
    Private _RenketsuSetsudanKajyuu_CGS As Decimal
    Private _RenketsuSetsudanKajyuu_SI As Decimal
    Private _RenketsuWRIniTension_CGS As Decimal
    Private _RenketsuWRIniTension_SI As Decimal
    Private _RenketsuWRTensionZoukaritsu As Decimal
    Private _HikiType As Integer  '引下げ線 0:R-TACSR  1:9m(チェックファイルで数値を決定）；テープ410幅（30mm)
    Private _drHiki As DataRow
    Private _HikiTaniWeight_CGS As Decimal
    Private _HikiTaniWeight_SI As Decimal
    Private _HikiChokkei As Decimal
    Private _HikiDanmenseki As Decimal
    Private _HikiSetsudanKajyuu_CGS As Decimal
    Private _HikiSetsudanKajyuu_SI As Decimal
    Private _FE_Weight_CGS As Integer  'FE
    Private _FE_Weight_SI As Decimal
    'その他一式付加重量
    Private _FE_WeightOther_CGS As Integer
    Private _FE_WeightOther_SI As Decimal
    'ドロッパー線地上張り強度計算の釣金具間引張強度に相当
    Private _TsurikinWeight_CGS As Decimal
    Private _TsurikinWeight_SI As Decimal
    Private _TsurikinDanmenseki As Decimal
    Private _TsurikinSpace As Decimal

    '強度検討最大張力（支持線の）
    Private _ShijikiWeight_CGS As Decimal
    Private _ShijikiWeight_SI As Decimal
    Private _MaxShijiTension_CGS As Decimal
    Private _MaxShijiTension_SI As Decimal
    '吹上角
    Private _SGWind As Integer
    Private _Houkou As Integer


#End Region

    ''' <summary>
    ''' Flag for the IDisposable pattern; starts False.
    ''' </summary>
    Private disposedValue As Boolean = False

#Region "計算出力用オブジェクト"

    Public ReadOnly Property DtHoseiShijiKouteisa() As DataTable
        Get
            ' Returns a copy, so changes made by the caller never reach the table built by
            ' ShijitenKouteisaHosei.
            Return _dtHoseiShijiKouteisa.Copy
        End Get
    End Property

    Public ReadOnly Property DtHukaKeisuu() As DataTable
        Get
            Return Me._dtHukaKeisuu.Copy
        End Get
    End Property

    ''' <summary>
    ''' Default property, so an instance can be indexed directly with the flag: True gives row 0 and
    ''' False row 1 of _dtIniTension_View, and Nothing is returned while that table is unset. Each
    ''' call copies the whole table first, so the row belongs to a fresh copy and writing to it
    ''' changes nothing stored here.
    ''' </summary>
    Default Public ReadOnly Property DrIniTension(ByVal si As Boolean) As DataRow
        Get
            If _dtIniTension_View Is Nothing Then Return Nothing
            If si Then
                Return _dtIniTension_View.Copy.Rows(0)
            Else
                Return _dtIniTension_View.Copy.Rows(1)
            End If

        End Get
    End Property

    ''' <summary>
    ''' Like each DtXxx(si) property that follows, True returns a copy of the SI table and False a
    ''' copy of the CGS table.
    ''' </summary>
    ReadOnly Property DtTsa2(ByVal si As Boolean) As DataTable
        Get
            If si Then

                Return _dtTsa2_Si.Copy
            Else
                Return _dtTsa2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtTsb2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return _dtTsb2_Si.Copy
            Else
                Return Me._dtTsb2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtTo2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return _dtTo2_Si.Copy
            Else
                Return Me._dtTo2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtDip2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return _dtDip2_Si.Copy
            Else
                Return Me._dtDip2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtD2m(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtD2m_Si.Copy
            Else
                Return Me._dtD2m_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtL2m(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtL2m_Si.Copy
            Else
                Return Me._dtL2m_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtSyougaibutsuKentou(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtSyougaibutsuKentou_Si.Copy
            Else
                Return Me._dtSyougaibutsuKentou_Cgs.Copy
            End If
        End Get
    End Property


    ReadOnly Property DtR2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtR2_Si.Copy
            Else
                Return Me._dtR2_Cgs.Copy
            End If
        End Get
    End Property


    ReadOnly Property DtSia2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtSia2_Si.Copy
            Else
                Return Me._dtSia2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtSib2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtSib2_Si.Copy
            Else
                Return Me._dtSib2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtV2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtV2_Si.Copy
            Else
                Return Me._dtV2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtSu2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtSu2_Si.Copy
            Else
                Return Me._dtSu2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtP2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtP2_Si.Copy
            Else
                Return Me._dtP2_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtFi2(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtFi2_Si.Copy
            Else
                Return Me._dtFi2_Cgs.Copy
            End If
        End Get
    End Property


    ReadOnly Property DtVm(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtVm_Si.Copy
            Else
                Return Me._dtVm_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtPm(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtPm_Si.Copy
            Else
                Return Me._dtPm_Cgs.Copy
            End If
        End Get
    End Property

    ReadOnly Property DtFim(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return Me._dtFim_Si.Copy
            Else
                Return Me._dtFim_Cgs.Copy
            End If
        End Get
    End Property

#End Region

#Region "補正支持点高低差の作成"
    ''' <summary>
    ''' Builds one output row per _dtEnsen row, adjusting the H(m) value by the L1(m), L2(m) and
    ''' L38m) lengths that the chosen arm includes: arm 0 uses all three, arm 1 drops L1(m), arm 2
    ''' keeps only L38m) and arm 3 uses H(m) alone. The first row adds its own lengths, the last row
    ''' subtracts the previous row's, and middle rows do both only when S01_ShijitenKouteisa is 1.
    ''' </summary>
    Private Sub ShijitenKouteisaHosei()
        ' Using disposes dt when the block ends, which is why a copy of it is stored before
        ' leaving.
        Using dt As New DataTable("補正支持点高低差")
            dt.Columns.Add("補正支持点高低差", GetType(String))
            For i As Integer = 0 To _dtEnsen.Rows.Count - 1
                dt.Rows.Add()
                ' Only the first row is handled here, so a single-row table takes this branch and
                ' never the last-row one; S01_ShijitenKouteisa is not consulted. Example for arm
                ' 0: H(m) 10, L1(m) 1, L2(m) 2, L38m) 0.5 gives 13.5.
                If i = 0 Then  '最初の鉄塔
                    Select Case _IstMainInputData.S01_EnsenShiyouArm
                        Case 0 'arm0
                            dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) + Convert.ToDecimal(_dtEnsen.Rows(i)("L1(m)")) + Convert.ToDecimal(_dtEnsen.Rows(i)("L2(m)")) + Convert.ToDecimal(_dtEnsen.Rows(i)("L38m)"))
                        Case 1 'arm1
                            dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) + Convert.ToDecimal(_dtEnsen.Rows(i)("L2(m)")) + Convert.ToDecimal(_dtEnsen.Rows(i)("L38m)"))
                        Case 2 'arm2
                            dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) + Convert.ToDecimal(_dtEnsen.Rows(i)("L38m)"))
                        Case 3 'arm3
                            dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)"))
                    End Select
                ElseIf i = _dtEnsen.Rows.Count - 1 Then
                    ' The last row subtracts the previous row's lengths for the same arm. Example
                    ' for arm 1: H(m) 8 with a previous row of L2(m) 2 and L38m) 0.5 gives 5.5.
                    ' With exactly two rows no middle branch runs.
                    Select Case _IstMainInputData.S01_EnsenShiyouArm
                        Case 0 'arm0
                            dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) - Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L1(m)")) - Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L2(m)")) - Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L38m)"))
                        Case 1 'arm1
                            dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) - Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L2(m)")) - Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L38m)"))
                        Case 2 'arm2
                            dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) - Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L38m)"))
                        Case 3 'arm3
                            dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)"))
                    End Select
                Else
                    ' Middle rows depend on S01_ShijitenKouteisa: 0 copies H(m) as it stands
                    ' without conversion, 1 applies the arm adjustment, and any other value, like
                    ' an arm value outside 0 to 3, leaves the cell unset.
                    Select Case _IstMainInputData.S01_ShijitenKouteisa
                        Case 0
                            dt.Rows(i)("補正支持点高低差") = _dtEnsen.Rows(i)("H(m)")
                        Case 1
                            Select Case _IstMainInputData.S01_EnsenShiyouArm
                                Case 0
                                    ' Adds this row's L1(m), L2(m) and L38m) and subtracts the
                                    ' previous row's. Example: H(m) 5, own lengths 1, 2 and 0.5,
                                    ' previous lengths 1, 1.5 and 0.5 gives 5 + 3.5 - 3 = 5.5.
                                    dt.Rows(i)("補正支持点高低差") = _
                    Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) + _
                    (Convert.ToDecimal(_dtEnsen.Rows(i)("L1(m)")) + _
                    Convert.ToDecimal(_dtEnsen.Rows(i)("L2(m)")) + _
                    Convert.ToDecimal(_dtEnsen.Rows(i)("L38m)"))) - _
                    Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L1(m)")) - _
                    Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L2(m)")) - _
                    Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L38m)"))

                                Case 1
                                    ' Same pattern without L1(m). Example: H(m) 5, own L2(m) 2 and
                                    ' L38m) 0.5, previous L2(m) 1.5 and L38m) 0.5 gives 5 + 2.5 -
                                    ' 2 = 5.5.
                                    dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) + _
                    (Convert.ToDecimal(_dtEnsen.Rows(i)("L2(m)")) + _
                    Convert.ToDecimal(_dtEnsen.Rows(i)("L38m)"))) - _
                    Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L2(m)")) - _
                    Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L38m)"))
                                Case 2
                                    ' Only the L38m) difference is applied, e.g. H(m) 5 with own
                                    ' 0.8 and previous 0.5 gives 5.3.
                                    dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)")) + _
                    Convert.ToDecimal(_dtEnsen.Rows(i)("L38m)")) - _
                    Convert.ToDecimal(_dtEnsen.Rows(i - 1)("L38m)"))
                                Case 3
                                    dt.Rows(i)("補正支持点高低差") = Convert.ToDecimal(_dtEnsen.Rows(i)("H(m)"))

                            End Select

                    End Select
                End If
                ' Every row's value is turned into text and passed through
                ' Gslsn08.Sys.MathSn.StringSignPlus, and its result replaces the cell, which is
                ' why the column is typed String.
                dt.Rows(i)("補正支持点高低差") = Gslsn08.Sys.MathSn.StringSignPlus(dt.Rows(i)("補正支持点高低差").ToString)
            Next

            ' The copy outlives dt's disposal at the end of the Using block and replaces any
            ' earlier result.
            _dtHoseiShijiKouteisa = dt.Copy
        End Using
    End Sub


#End Region


#Region "計算実行中関数"
    ''' <summary>
    ''' Must run before the reader methods depend on these fields, since it fills the unit flag,
    ''' arm, height-difference option, the CD table and the review state first. The Boolean returned
    ''' is whatever the chosen reader returns.
    ''' </summary>
    Private Function InputDataGetMain() As Boolean
        With _IstMainInputData
            _Tani = .KentouTani
            _EnsenArm = .S01_EnsenShiyouArm
            _ShijitenHoseihou = .S01_ShijitenKouteisa
            _dtC_Delta = .S01_dtJyuudanDataCD
            _KentouJyoutai = .J01_jyoutai
        End With

        ' Only states 0, 1 and 2 reach a reader; any other value falls out of the Select, and the
        ' function then returns False, the default for a Boolean Function with no Return reached.
        Select Case _KentouJyoutai
            Case 0 '通常検討
                Return InputDataGetSubTT(_IstMainInputData)
            Case 1 '例規検討
                Return InputDataGetSubEN(_IstMainInputData)
            Case 2 '特殊検討
                Return InputDataGetSubTK(_IstMainInputData)
        End Select

    End Function
#End Region

End Class
