' Moves the user's input between the form's controls and a Cls.ClsDataRenzoku object, runs the
' initial-tension calculation, refreshes master-data bindings after maintenance and clears inputs.
' CalcStart validates first, then calls InputDataCollect, which fills one data object from shared
' settings, the _dtEnsen grid and the three tab-specific collectors, and stores it in
' _InputValueData for ClsCalcR.CalcInitialTension. OpenFileInputSubKaisyuuji works the other way
' for the recovery tab: it puts saved rows into _AryDrOpenFileTK_Line and leaves the line combos
' unselected. InputDataCollectSubKaisyuuji then falls back to those saved rows while a combo's
' SelectedIndex stays -1. The wire and power-line tables _dtWR and _dtPL are shared by the combo
' DataViews, the rope collectors and the enabling of the calculate buttons.
Imports Gslsn08

Partial Public Class FrmRMain
    Inherits Form

#Region "プロパティ、変数"

#End Region

#Region "プロシージャ"

    ''' <summary>
    ''' 開いたファイルの値をコントロールにセット（回収時）
    ''' </summary>
    ''' <param name="oData"></param>
    ''' <remarks></remarks>
    Private Sub OpenFileInputSubKaisyuuji(oData As Cls.ClsDataRenzoku)
        'コントロールにセット(支持線)
        cmbTKS02_ShijiRD.SelectedIndex = oData.TKS02_ShijisenRD
        ' Slot 0 holds the saved support-line row; InputDataCollectSubKaisyuuji imports it back
        ' when cmbTKS02_Shiji still has no selection.
        _AryDrOpenFileTK_Line(0) = oData.TKS02_ShijisenDr
        '線種（変わる瞬間に行われるイベントで空にされているが、手続きファイルを開く時は前回作成時に入力されていた通常の線種を一度セットしないといけない為）
        If Me.cmbTKS02_Shiji.SelectedIndex <> -1 Then Me.cmbTKS02_Shiji.SelectedIndex = -1
        ' Index 0 formats the text from 種別, 線種 and 径 in mm; any other index formats it from 種別 and
        ' サイズ in mm².
        If cmbTKS02_ShijiRD.SelectedIndex = 0 Then
            ' The Replace chain applies only to the 線種 value: code 0 becomes empty and 1 to 5
            ' become A種, B種, C種, G種 and 特種. For example, 種別 "X", 線種 "2" and 径 "10" give "X B種
            ' 10[mm]".
            cmbTKS02_Shiji.Text = _AryDrOpenFileTK_Line(0).Item("種別").ToString & " " + _AryDrOpenFileTK_Line(0).Item("線種").ToString _
                                    .Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") _
                                    + " " + _AryDrOpenFileTK_Line(0).Item("径").ToString + "[mm]"
        Else
            cmbTKS02_Shiji.Text = _AryDrOpenFileTK_Line(0).Item("種別").ToString & _AryDrOpenFileTK_Line(0).Item("サイズ").ToString & "[mm²]"
        End If

        ' Saved values are assigned straight to the Text properties, so the text boxes show them
        ' as stored.
        txtTKS02_ShijiDanseiKeisuu.Text = oData.TKS02_ShijisenDanseikeisuu
        txtTKS02_ShijiTensionZoukaritsu.Text = oData.TKS02_ShijisenTensionZoukaritsu

        'コントロールにセット(付属線)
        cmbTKS02_HuzokuRDN.SelectedIndex = oData.TKS02_HuzokusenRDN
        ' Slot 1 holds the saved accessory-line row, used by the collector only when the accessory
        ' combo is unselected and the type index is not 2.
        _AryDrOpenFileTK_Line(1) = oData.TKS02_HuzokusenDr
        '線種（コンボボックスの選択で空にされているが、手続き保存を開く時は前回作成時（開いた時）に入力されていた通常の線種を一度セットしないといけない為）

        If cmbTKS02_HuzokuRDN.SelectedIndex <> 2 AndAlso Me.cmbTKS02_Huzoku.SelectedIndex <> -1 Then Me.cmbTKS02_Huzoku.SelectedIndex = -1 : Me.cmbTKS02_Huzoku.SelectedIndex = -1
        ' Same two display formats as the support line: index 0 uses 線種 and 径 in mm, and index 1
        ' uses サイズ in mm².
        If cmbTKS02_HuzokuRDN.SelectedIndex = 0 Then
            cmbTKS02_Huzoku.Text = _AryDrOpenFileTK_Line(1).Item("種別").ToString & " " + _AryDrOpenFileTK_Line(1).Item("線種").ToString _
                                    .Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") _
                                    + " " + _AryDrOpenFileTK_Line(1).Item("径").ToString + "[mm]"

        ElseIf cmbTKS02_HuzokuRDN.SelectedIndex = 1 Then
            cmbTKS02_Huzoku.Text = _AryDrOpenFileTK_Line(1).Item("種別").ToString & _AryDrOpenFileTK_Line(1).Item("サイズ").ToString & "[mm²]"
        End If
        ' Tension fields are restored whatever the accessory type index is.
        txtTKS02_HuzokuIniTension.Text = oData.TKS02_HuzokusenIniTension
        txtTKS02_HuzokuTensionZoukaritsu.Text = oData.TKS02_HuzokusenTensionZoukaryou

        'コントロールにセット(連結ロープ)
        _AryDrOpenFileTK_Line(2) = oData.TKS02_RenketsuRopeDr
        '線種（変わる瞬間に行われるイベントで空にされているが、手続きファイルを開く時は前回作成時に入力されていた通常の線種を一度セットしないといけない為）
        If Me.cmbTKS02_RenketsuRope.SelectedIndex <> -1 Then Me.cmbTKS02_RenketsuRope.SelectedIndex = -1
        ' The connecting rope has no type selector, so it is always formatted in the 種別, 線種 and 径
        ' style.
        cmbTKS02_RenketsuRope.Text = _AryDrOpenFileTK_Line(2).Item("種別").ToString & " " + _AryDrOpenFileTK_Line(2).Item("線種").ToString _
                                    .Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") _
                                    + " " + _AryDrOpenFileTK_Line(2).Item("径").ToString + "[mm]"
        ' Slot 2 of _AryDrOpenFileTK_Line is the rope row, which is the fallback used when
        ' cmbTKS02_RenketsuRope is left at -1.
        txtTKS02_RenketsuRopeIniTension.Text = oData.TKS02_RenketsuRopeIniTension
        txtTKS02_RenketsuRopeTensionZoukaritsu.Text = oData.TKS02_RenketsuRopeTensionZoukaritsu

        '撤去時張力変化量計算要素
        txtTKS03_SyuutanWeight.Text = oData.TKS03_SyuutanWeight
        ' The remaining TKS03 values go back into the text boxes whose contents
        ' InputDataCollectSubKaisyuuji later reads into the same properties.
        txtTKS03_SyuutanWeightOther.Text = oData.TKS03_SyuutanWeightOther
        txtTKS03_TsuriWeight.Text = oData.TKS03_TsurikinWeight
        txtTKS03_TsuriDanmenseki.Text = oData.TKS03_TsurikinDanmenseki
        txtTKS03_TsuriSpace.Text = oData.TKS03_TsurikinSpace
        txtTKS03_ShijikiWeight.Text = oData.TKS03_ShijikiWeight

        '全撤去時張力計算要素
        txtTKS03_MaxShijiTenTension.Text = oData.TKS03_MaxShijiPointTension
        txtTKS03_SGWind.Text = oData.TKS03_SGKentouWind
        ' The direction combo is restored by index, so the saved number must be a valid position
        ' in its item list.
        cmbTKS03_KaisyuuHoukou.SelectedIndex = oData.TKS03_KaisyuuHoukou

    End Sub

    ''' <summary>
    ''' 計算に必要な値をコレクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InputDataCollect()
        ' A new data object is built on each call, so nothing from an earlier collection carries
        ' over except what the controls still show.
        Using SF As New Cls.ClsDataRenzoku
            SF.ControlCode = _ControlCode
            SF.LineName = _LineName

            ' True is stored when rdoSi is checked and False otherwise.
            SF.KentouTani = rdoSi.Checked

            'S01_延線区分
            SF.S01_EnsenShiyouArm = cmbS01EnsenArm.SelectedIndex

            ' Both S01 values are stored as combo positions, not as item text.
            SF.S01_ShijitenKouteisa = cmbS01ShijitenKouteisa.SelectedIndex

            'S02_重量緩和曲線
            Using S01JyuudanDt As New DataTable("【c[m]、δ[m]】")
                ' The new table takes only the c(m) and δ(m) columns of _dtEnsen, with the same
                ' names and types, so no other grid column reaches the calculation.
                S01JyuudanDt.Columns.Add(_dtEnsen.Columns("c(m)").ColumnName, Type.GetType(_dtEnsen.Columns("c(m)").DataType.FullName))
                S01JyuudanDt.Columns.Add(_dtEnsen.Columns("δ(m)").ColumnName, Type.GetType(_dtEnsen.Columns("δ(m)").DataType.FullName))

                ' Copies the rows one by one in grid order; an empty _dtEnsen yields an empty
                ' table with both columns.
                For ii As Integer = 0 To _dtEnsen.Rows.Count - 1
                    S01JyuudanDt.Rows.Add(_dtEnsen.Rows(ii).Item("c(m)"), _dtEnsen.Rows(ii).Item("δ(m)"))
                Next

                ' Copy is stored because the local table is disposed at End Using; the copy holds
                ' the same rows independently.
                SF.S01_dtJyuudanDataCD = S01JyuudanDt.Copy
            End Using

            'J01_状態設定
            SF.J01_jyoutai = tclJyoutaiSettei.SelectedIndex

            ' Each collector writes the properties of its own tab into the same object, so all
            ' three tabs are captured whichever one is active.
            InputDataCollectSubTenkaiji(SF)

            InputDataCollectSubEnsenji(SF)

            InputDataCollectSubKaisyuuji(SF)

            ' The filled object becomes the shared input that CalcStart passes to
            ' CalcInitialTension.
            _InputValueData = SF
        End Using
    End Sub

    ''' <summary>
    ''' 値のコレクション
    ''' </summary>
    ''' <param name="sf"></param>
    ''' <remarks></remarks>
    Private Sub InputDataCollectSubTenkaiji(ByRef sf As Cls.ClsDataRenzoku)
        ' Collects the expansion-tab inputs, the TTS counterpart of InputDataCollectSubKaisyuuji.
        sf.TTS02_ShijisenRD = Me.cmbTTS02_ShijiRD.SelectedIndex
        Dim oShijisenDt As DataTable
        ' Clone copies the schema only, so the table ends up with exactly one row, either the
        ' selected master row or the saved row.
        oShijisenDt = CType(Me.cmbTTS02_Shiji.DataSource, DataView).Table.Clone
        oShijisenDt.TableName = "展開時支持線"
        ' -1 means nothing was picked from the list, as after a file is opened, so the row kept in
        ' _AryDrOpenFileTT_Line(0) is used.
        If Me.cmbTTS02_Shiji.SelectedIndex = -1 Then
            oShijisenDt.ImportRow(_AryDrOpenFileTT_Line(0))
        Else
            ' The row is taken from the DataView's underlying table at the same position as the
            ' combo selection.
            oShijisenDt.ImportRow(CType(Me.cmbTTS02_Shiji.DataSource, DataView).Table.Rows(Me.cmbTTS02_Shiji.SelectedIndex))
        End If
        sf.TTS02_ShijisenDt = oShijisenDt
        sf.TTS02_ShijisenDanseikeisuu = Me.txtTTS02_ShijiDanseiKeisuu.Text
        sf.TTS02_ShijisenTensionZoukaritsu = Me.txtTTS02_ShijiTensionZoukaritsu.Text

        sf.TTS02_HuzokusenRDN = Me.cmbTTS02_HuzokuRDN.SelectedIndex

        ' For type index 2 no accessory table is built and the property is not assigned, but the
        ' tension texts below are still stored.
        If Me.cmbTTS02_HuzokuRDN.SelectedIndex <> 2 Then
            Dim oHuzokusenDt As DataTable
            oHuzokusenDt = CType(Me.cmbTTS02_Huzoku.DataSource, DataView).Table.Clone
            oHuzokusenDt.TableName = "展開時付属線"
            If Me.cmbTTS02_Huzoku.SelectedIndex = -1 Then
                oHuzokusenDt.ImportRow(_AryDrOpenFileTT_Line(1))
            Else
                oHuzokusenDt.ImportRow(CType(Me.cmbTTS02_Huzoku.DataSource, DataView).Table.Rows(Me.cmbTTS02_Huzoku.SelectedIndex))
            End If
            sf.TTS02_HuzokusenDt = oHuzokusenDt
        End If
        sf.TTS02_HuzokusenIniTension = Me.txtTTS02_HuzokuIniTension.Text
        sf.TTS02_HuzokusenTensionZoukaryou = Me.txtTTS02_HuzokuTensionZoukaritsu.Text

        Dim oRopeDt As DataTable
        ' The rope table is cloned from _dtWR itself rather than from the combo's DataSource, and
        ' the selected index is applied to _dtWR.Rows.
        oRopeDt = _dtWR.Clone
        oRopeDt.TableName = "展開時連結ロープ"
        If Me.cmbTTS02_RenketsuRope.SelectedIndex = -1 Then
            oRopeDt.ImportRow(_AryDrOpenFileTT_Line(2))
        Else
            oRopeDt.ImportRow(_dtWR.Rows(Me.cmbTTS02_RenketsuRope.SelectedIndex))
        End If

        sf.TTS02_RenketsuRopeDt = oRopeDt
        sf.TTS02_RenketsuRopeIniTension = Me.txtTTS02_RenketsuRopeIniTension.Text
        sf.TTS02_RenketsuRopeTensionZoukaritsu = Me.txtTTS02_RenketsuRopeTensionZoukaritsu.Text

        ' Text values are passed through as typed; nothing is validated here, so validity depends
        ' on CheckValueNothing having run first.
        sf.TTS03_SentanWeight = Me.txtTTS03_SentanWeight.Text
        sf.TTS03_SentanWeightOther = Me.txtTTS03_SentanWeightOther.Text
        sf.TTS03_TsurikinWeight = Me.txtTTS03_TsuriWeight.Text
        sf.TTS03_TsurikinDanmenseki = Me.txtTTS03_TsuriDanmenseki.Text
        sf.TTS03_TsurikinSpace = Me.txtTTS03_TsuriSpace.Text
        sf.TTS03_ShijikiWeight = Me.txtTTS03_ShijikiWeight.Text
        sf.TTS03_MaxShijiPointTension = Me.txtTTS03_MaxShijiTenTension.Text
        sf.TTS03_SGKentouWind = Me.txtTTS03_SGWind.Text
        ' The direction is stored as a combo position.
        sf.TTS03_TenkaiHoukou = Me.cmbTTS03_TenkaiHoukou.SelectedIndex

    End Sub

    ''' <summary>
    ''' 値のコレクション
    ''' </summary>
    ''' <param name="sf"></param>
    ''' <remarks></remarks>
    Private Sub InputDataCollectSubEnsenji(ByRef sf As Cls.ClsDataRenzoku)
        ' Collects the stringing-tab inputs, using _AryDrOpenFileEN_Line slots 0 to 3 as fallbacks
        ' for unselected combos.
        sf.ENS02_ShijisenRD = cmbENS02_ShijiRD.SelectedIndex
        Dim oShijisenDt As DataTable
        oShijisenDt = CType(Me.cmbENS02_Shiji.DataSource, DataView).Table.Clone
        oShijisenDt.TableName = "延線時支持線"
        If Me.cmbENS02_Shiji.SelectedIndex = -1 Then
            oShijisenDt.ImportRow(_AryDrOpenFileEN_Line(0))
        Else
            oShijisenDt.ImportRow(CType(Me.cmbENS02_Shiji.DataSource, DataView).Table.Rows(Me.cmbENS02_Shiji.SelectedIndex))
        End If
        sf.ENS02_ShijisenDt = oShijisenDt
        sf.ENS02_ShijisenDanseikeisuu = Me.txtENS02_ShijiDanseiKeisuu.Text
        sf.ENS02_ShijisenTensionZoukaritsu = Me.txtENS02_ShijiTensionZoukaritsu.Text

        sf.ENS02_TsukesenRD = cmbENS02_TsukeRD.SelectedIndex

        ' Unlike the other tabs' accessory lines, this attached line is always collected; there is
        ' no type index that skips it.
        Dim oHuzokusenDt As DataTable
        oHuzokusenDt = CType(Me.cmbENS02_Tsuke.DataSource, DataView).Table.Clone
        oHuzokusenDt.TableName = "延線時付け線"
        If Me.cmbENS02_Tsuke.SelectedIndex = -1 Then
            oHuzokusenDt.ImportRow(_AryDrOpenFileEN_Line(1))
        Else
            oHuzokusenDt.ImportRow(CType(Me.cmbENS02_Tsuke.DataSource, DataView).Table.Rows(Me.cmbENS02_Tsuke.SelectedIndex))
        End If

        sf.ENS02_TsukesenDt = oHuzokusenDt
        sf.ENS02_TsukesenIniTension = Me.txtENS02_TsukeIniTension.Text
        sf.ENS02_TsukesenTensionZoukaryou = Me.txtENS02_TsukeTensionZoukaritsu.Text

        sf.ENS02_RenketsuRopeRN = Me.cmbENS02_RenketsuRopeRN.SelectedIndex
        ' Rope type index 1 skips the rope table entirely, leaving ENS02_RenketsuRopeDt
        ' unassigned.
        If Me.cmbENS02_RenketsuRopeRN.SelectedIndex <> 1 Then
            Dim oRopeDt As DataTable
            oRopeDt = _dtWR.Clone
            oRopeDt.TableName = "延線時連結ロープ"
            If Me.cmbENS02_RenketsuRope.SelectedIndex = -1 Then
                oRopeDt.ImportRow(_AryDrOpenFileEN_Line(2))
            Else
                oRopeDt.ImportRow(_dtWR.Rows(Me.cmbENS02_RenketsuRope.SelectedIndex))
            End If

            sf.ENS02_RenketsuRopeDt = oRopeDt
        End If

        ' The pulling line uses slot 3 of the saved rows, the only tab with a fourth line.
        sf.ENS02_HikisenRD = Me.cmbENS02_HikiRD.SelectedIndex
        Dim oHikisenDt As DataTable
        oHikisenDt = CType(Me.cmbENS02_Hiki.DataSource, DataView).Table.Clone
        oHikisenDt.TableName = "延線時引き線"
        If Me.cmbENS02_Hiki.SelectedIndex = -1 Then
            oHikisenDt.ImportRow(_AryDrOpenFileEN_Line(3))
        Else
            oHikisenDt.ImportRow(CType(Me.cmbENS02_Hiki.DataSource, DataView).Table.Rows(Me.cmbENS02_Hiki.SelectedIndex))
        End If

        sf.ENS02_HikisenDt = oHikisenDt

        ' Same ENS03 text fields as the other tabs, except the direction comes from
        ' cmbENS03_EnsenHoukou.
        sf.ENS03_SentanWeight = Me.txtENS03_SentanWeight.Text
        sf.ENS03_SentanWeightOther = Me.txtENS03_SentanWeightOther.Text
        sf.ENS03_TsurikinWeight = Me.txtENS03_TsuriWeight.Text
        sf.ENS03_TsurikinDanmenseki = Me.txtENS03_TsuriDanmenseki.Text
        sf.ENS03_TsurikinSpace = Me.txtENS03_TsuriSpace.Text
        sf.ENS03_ShijikiWeight = Me.txtENS03_ShijikiWeight.Text
        sf.ENS03_MaxShijiPointTension = Me.txtENS03_MaxShijiTenTension.Text
        sf.ENS03_SGKentouWind = Me.txtENS03_SGWind.Text
        sf.ENS03_EnsenHoukou = cmbENS03_EnsenHoukou.SelectedIndex
    End Sub

    ''' <summary>
    ''' 値のコレクション
    ''' </summary>
    ''' <param name="sf"></param>
    ''' <remarks></remarks>
    Private Sub InputDataCollectSubKaisyuuji(ByRef sf As Cls.ClsDataRenzoku)
        ' Mirror of OpenFileInputSubKaisyuuji: the property names match those the file loader
        ' reads, so saved values round-trip.
        sf.TKS02_ShijisenRD = cmbTKS02_ShijiRD.SelectedIndex
        Dim oShijisenDt As DataTable
        oShijisenDt = CType(Me.cmbTKS02_Shiji.DataSource, DataView).Table.Clone
        oShijisenDt.TableName = "回収時支持線"
        If Me.cmbTKS02_Shiji.SelectedIndex = -1 Then
            oShijisenDt.ImportRow(_AryDrOpenFileTK_Line(0))
        Else
            oShijisenDt.ImportRow(CType(Me.cmbTKS02_Shiji.DataSource, DataView).Table.Rows(Me.cmbTKS02_Shiji.SelectedIndex))
        End If
        sf.TKS02_ShijisenDt = oShijisenDt
        sf.TKS02_ShijisenDanseikeisuu = Me.txtTKS02_ShijiDanseiKeisuu.Text
        sf.TKS02_ShijisenTensionZoukaritsu = Me.txtTKS02_ShijiTensionZoukaritsu.Text

        sf.TKS02_HuzokusenRDN = Me.cmbTKS02_HuzokuRDN.SelectedIndex

        ' Index 2 skips the accessory table, consistent with OpenFileInputSubKaisyuuji not
        ' formatting any text for that index.
        If Me.cmbTKS02_HuzokuRDN.SelectedIndex <> 2 Then
            Dim oHuzokusenDt As DataTable
            oHuzokusenDt = CType(Me.cmbTKS02_Huzoku.DataSource, DataView).Table.Clone
            oHuzokusenDt.TableName = "回収時付属線"
            If Me.cmbTKS02_Huzoku.SelectedIndex = -1 Then
                oHuzokusenDt.ImportRow(_AryDrOpenFileTK_Line(1))
            Else
                oHuzokusenDt.ImportRow(CType(Me.cmbTKS02_Huzoku.DataSource, DataView).Table.Rows(Me.cmbTKS02_Huzoku.SelectedIndex))
            End If
            sf.TKS02_HuzokusenDt = oHuzokusenDt
        End If
        sf.TKS02_HuzokusenIniTension = Me.txtTKS02_HuzokuIniTension.Text
        sf.TKS02_HuzokusenTensionZoukaryou = Me.txtTKS02_HuzokuTensionZoukaritsu.Text

        Dim oRopeDt As DataTable
        ' The rope row comes from _dtWR, which WireRopeMainte may replace, so the index refers to
        ' the current wire table.
        oRopeDt = _dtWR.Clone
        oRopeDt.TableName = "回収時連結ロープ"
        If Me.cmbTKS02_RenketsuRope.SelectedIndex = -1 Then
            oRopeDt.ImportRow(_AryDrOpenFileTK_Line(2))
        Else
            oRopeDt.ImportRow(_dtWR.Rows(Me.cmbTKS02_RenketsuRope.SelectedIndex))
        End If

        sf.TKS02_RenketsuRopeDt = oRopeDt
        sf.TKS02_RenketsuRopeIniTension = Me.txtTKS02_RenketsuRopeIniTension.Text
        sf.TKS02_RenketsuRopeTensionZoukaritsu = Me.txtTKS02_RenketsuRopeTensionZoukaritsu.Text

        ' Plain text copies of the TKS03 boxes that OpenFileInputSubKaisyuuji fills.
        sf.TKS03_SyuutanWeight = Me.txtTKS03_SyuutanWeight.Text
        sf.TKS03_SyuutanWeightOther = Me.txtTKS03_SyuutanWeightOther.Text
        sf.TKS03_TsurikinWeight = Me.txtTKS03_TsuriWeight.Text
        sf.TKS03_TsurikinDanmenseki = Me.txtTKS03_TsuriDanmenseki.Text
        sf.TKS03_TsurikinSpace = Me.txtTKS03_TsuriSpace.Text
        sf.TKS03_ShijikiWeight = Me.txtTKS03_ShijikiWeight.Text
        sf.TKS03_MaxShijiPointTension = Me.txtTKS03_MaxShijiTenTension.Text
        sf.TKS03_SGKentouWind = Me.txtTKS03_SGWind.Text
        sf.TKS03_KaisyuuHoukou = Me.cmbTKS03_KaisyuuHoukou.SelectedIndex
    End Sub

    ''' <summary>
    ''' 計算処理（特別高圧）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcStart()
        ' Returns before the Try when validation fails, so the form's Enabled state is not touched
        ' on that path.
        If Me.CheckValueNothing(True) = False Then Exit Sub
        InputDataCollect()
        Dim rtn As Cls.ClsCHR.CalcResult
        Try

            '直線区間初期張力計算
            Using sr As New Cls.ClsCalcR

                ' The progress dialog is shown modelessly and the form is disabled so no input is
                ' possible during the calculation. DoEvents lets the dialog paint before the
                ' blocking call.
                Using dlg As New Cls.dlgCalcNow(Me)
                    dlg.Show()
                    Me.Enabled = False
                    System.Windows.Forms.Application.DoEvents()

                    ' The calculation reads the collected object and the full _dtEnsen table.
                    rtn = sr.CalcInitialTension(_InputValueData, _dtEnsen)
                    Select Case rtn
                        Case Cls.ClsCHR.CalcResult.Normal

                        ' Missing line data shows the error and focuses the support-line
                        ' tension-increase box on whichever tab is active.
                        Case Cls.ClsCHR.CalcResult.S02DataNothinng_SG
                            PLCMessage.S010TsuriKinsya.MSG_InitialTensionCalcError()
                            ' The selected tab is identified by comparing window handles with the
                            ' three tab pages.
                            Select Case Me.tclJyoutaiSettei.SelectedTab.Handle
                                Case Me.tabTenkai.Handle
                                    txtTTS02_ShijiTensionZoukaritsu.Select()
                                Case Me.tabEnsen.Handle
                                    txtENS02_ShijiTensionZoukaritsu.Select()
                                Case Me.tabKaisyuu.Handle
                                    txtTKS02_ShijiTensionZoukaritsu.Select()
                            End Select
                            Exit Sub

                        ' This case focuses the maximum support-point tension box of the active
                        ' tab instead.
                        Case Cls.ClsCHR.CalcResult.S03DataNothinng_SG
                            PLCMessage.S010TsuriKinsya.MSG_InitialTensionCalcError()
                            Select Case Me.tclJyoutaiSettei.SelectedTab.Handle
                                Case Me.tabTenkai.Handle
                                    Me.txtTTS03_MaxShijiTenTension.Select()
                                Case Me.tabEnsen.Handle
                                    Me.txtENS03_MaxShijiTenTension.Select()
                                Case Me.tabKaisyuu.Handle
                                    Me.txtTKS03_MaxShijiTenTension.Select()
                            End Select
                            Exit Sub

                        ' No action is taken for these results, so execution continues to store
                        ' the calculator and open FrmRSub with rtn, as for Normal.
                        Case Cls.ClsCHR.CalcResult.Rope_WireAndPowerDataNothinng_SG, Cls.ClsCHR.CalcResult.CalcRope_RopeDataNothinng_SG, Cls.ClsCHR.CalcResult.CalcPowerLine_PowerLineDataNothinng_SG

                        Case Cls.ClsCHR.CalcResult.CalcAbort
                            Exit Sub

                        ' Both results show the horizontal-tension error and stop without opening
                        ' the result form.
                        Case Cls.ClsCHR.CalcResult.ChokusenKN_Error_SG, Cls.ClsCHR.CalcResult.DakikakuImaginaryNumber
                            PLCMessage.S010TsuriKinsya.MSG_HorizontalTensionCalcError()
                            Exit Sub

                        Case Cls.ClsCHR.CalcResult.InputValueError
                            Exit Sub
                    End Select
                    ' Reached only for results that did not exit, so _IstCalcR refers to a
                    ' calculator that produced a result to display.
                    _IstCalcR = sr
                End Using

                ' The result form receives rtn. The condition-figure and reference-figure dialogs
                ' are closed first if they are still open.
                Using frm As New FrmRSub(rtn)
                    If DlgRMainJyoukenzu.IstDlgJyoukenzu IsNot Nothing AndAlso DlgRMainJyoukenzu.IstDlgJyoukenzu.IsDisposed = False Then
                        DlgRMainJyoukenzu.IstDlgJyoukenzu.Close()
                    End If
                    If DlgRMainSankouzu.IstDlgSankouzu IsNot Nothing AndAlso DlgRMainSankouzu.IstDlgSankouzu.IsDisposed = False Then
                        DlgRMainSankouzu.IstDlgSankouzu.Close()
                    End If
                    frm.ShowDialog(Me)
                End Using
            End Using

        Finally
            ' Finally also runs for the Exit Sub paths inside the Try, so the form is re-enabled
            ' after every calculation outcome.
            Me.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' ワイヤロープのマスタ保守
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WireRopeMainte()
        Dim frm As New DMWire.FrmWireMainte
        ' Yes from the maintenance dialog is taken to mean the master data changed, and only then
        ' is the table reloaded.
        Dim dr As DialogResult = Cls.ClsMsp.WireRopeDataMainte(frm)

        If dr = Windows.Forms.DialogResult.Yes Then
            'マスタ保守で追加や更新を行った場合はデータテーブルを作り直し、バインドし直す
            _dtWR = Cls.ClsDB.GetWireDt()

            ' Pointing each DataView at the new table refreshes every rope combo on all three
            ' tabs.
            For ii As Integer = 0 To _AryTT_WRDv.Length - 1
                _AryTT_WRDv(ii).Table = _dtWR
            Next

            For ii As Integer = 0 To _AryEN_WRDv.Length - 1
                _AryEN_WRDv(ii).Table = _dtWR
            Next

            For ii As Integer = 0 To _AryTK_WRDv.Length - 1
                _AryTK_WRDv(ii).Table = _dtWR
            Next

        End If

        ' Calculation needs rows in both master tables. If the wire table is empty, the buttons
        ' are disabled and a message is shown; if the power-line table is empty, the buttons keep
        ' their current state.
        If _dtWR.Rows.Count = 0 Then
            btnCalc.Enabled = False
            tspCalc.Enabled = False
            PLCMessage.Share.MSG_WireDataNotFound()
        ElseIf _dtPL.Rows.Count > 0 Then
            btnCalc.Enabled = True
            tspCalc.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 送電線のマスタ保守
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PowerLineMainte()
        ' Same reload-and-rebind pattern as WireRopeMainte, applied to _dtPL and the power-line
        ' DataViews.
        Dim frm As New DMPowerLine.FrmPowerLineDataMainte
        Dim dr As DialogResult = Cls.ClsMsp.PowerLineDataMainte(frm)

        If dr = Windows.Forms.DialogResult.Yes Then
            'マスタ保守で追加や更新を行った場合はデータテーブルを作り直し、バインドし直す
            _dtPL = Cls.ClsDB.GetPowerLineDt()

            ' Each power-line DataView on every tab is pointed at the reloaded table so the combos
            ' show the new rows.
            For ii As Integer = 0 To _AryTT_PLDv.Length - 1
                _AryTT_PLDv(ii).Table = _dtPL
            Next

            For ii As Integer = 0 To _AryEN_PLDv.Length - 1
                _AryEN_PLDv(ii).Table = _dtPL
            Next

            For ii As Integer = 0 To _AryTK_PLDv.Length - 1
                _AryTK_PLDv(ii).Table = _dtPL
            Next
        End If

        ' Calculation is disabled when the power line table is empty, and enabled only when the wire table has rows too.
        If _dtPL.Rows.Count = 0 Then
            btnCalc.Enabled = False
            tspCalc.Enabled = False
            PLCMessage.Share.MSG_PowerLineDataNotFound()
        ElseIf _dtWR.Rows.Count > 0 Then
            btnCalc.Enabled = True
            tspCalc.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' すべてクリア（重量緩和曲線以外）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearAllInput()

        ' Nothing is cleared unless the user confirms.
        If PLCMessage.Share.MSG_AllInputClear() = Windows.Forms.DialogResult.Yes Then
            ' Layout is suspended while many controls change and resumed without forcing an
            ' immediate layout pass.
            Me.SuspendLayout()

            '重量緩和曲線以外をクリア
            CType(Me.dgvS01.DataSource, DataTable).RejectChanges()

            ' The support, accessory and rope groups of all three tabs are cleared in turn.
            ClearS02(gpbTTS02)

            ClearS03(gpbTTS03)

            ClearS02(gpbENS02)

            ClearS03(gpbENS03)

            ClearS02(gpbTKS02)

            ClearS03(gpbTKS03)
            Me.ResumeLayout(False)
        End If
    End Sub

    ''' <summary>
    ''' 入力項目のクリア
    ''' </summary>
    ''' <param name="topCtrl">開始となるコントロール</param>
    ''' <remarks></remarks>
    Private Sub ClearS02(ByVal topCtrl As Control)
        ' Only the group's direct child controls are visited; controls nested in inner containers
        ' are not reached.
        Dim ctrl As Control
        For Each ctrl In topCtrl.Controls
            If TypeOf (ctrl) Is TextBox Then
                ' Read-only text boxes keep their contents, so only user-editable values are
                ' erased.
                If (DirectCast(ctrl, TextBox)).ReadOnly = False Then
                    DirectCast(ctrl, TextBox).Clear()
                End If
            ElseIf TypeOf (ctrl) Is ComboBox Then
                ' Setting index 0 leaves the combo on a real list row, so the collectors use that
                ' master row instead of a saved file row.
                DirectCast(ctrl, ComboBox).SelectedIndex = 0
            End If
        Next
    End Sub


#End Region

End Class
