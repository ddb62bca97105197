' Handles the input side of the single-span form: refreshing the support-line grids when a combo
' selection changes, range-checking and reformatting text boxes, detecting blank inputs, saving
' and opening .ttk files, starting the calculation, and editing the master tables.
' InputDataCollect fills _InputValueData from the controls, and SaveFile and CalcStart both call
' CheckValueNothing before it. SaveFile then writes that object through FIOsn, while CalcStart
' hands it to ClsCalcT.CalcSyoki. OpenFile reads a stored object back into _InputValueData, and
' OpenFileInput copies it into the controls. The master tables _dtWR and _dtPL and the file rows
' _drOpenFileShijisenWR/_drOpenFileShijisenPL are shared; a file row stands in whenever its combo
' has no selection.
Imports PLCMessage.Share
Imports Cls
Imports Gslsn08.Sys

Partial Public Class FrmTMain
    Inherits Form


    ''' <summary>
    ''' 電力線の入力項目のコンボボックスの選択項目が変わった場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PowerLineViewChange()

        ' The selected index is used directly as a row index into _dtPL, so the combo's items and
        ' the table's rows must stay in the same order.
        If cmbShijiPL.SelectedIndex <> -1 Then
            ' With a master row selected, the combo is locked to list-only input on a white
            ' background.
            cmbShijiPL.DropDownStyle = ComboBoxStyle.DropDownList
            cmbShijiPL.BackColor = Color.White

            Dim dr As DataRow = _dtPL.Rows(cmbShijiPL.SelectedIndex)

            With dgvPowerLine1
                .Rows(0).Cells(clmPLSyubetsu.Name).Value = dr.Item("種別")
                .Rows(0).Cells(clmPLSize.Name).Value = dr.Item("サイズ")
                ' The SI or CGS column is chosen by the radio button on screen at the time of the
                ' call, not by the saved setting.
                If rdoSi.Checked Then
                    .Rows(0).Cells(clmPLDanseiKeisuu.Name).Value = dr.Item("弾性係数_SI")
                Else
                    .Rows(0).Cells(clmPLDanseiKeisuu.Name).Value = dr.Item("弾性係数_CGS")
                End If
            End With

            With dgvPowerLine2
                ' The coefficient is scaled by 10^6 and shown with two decimals; for example
                ' 0.0000115 becomes 11.5 and is shown as "11.50". A DBNull value makes
                ' Convert.ToDecimal throw.
                .Rows(0).Cells(clmPLSenBoutyouKeisuu.Name).Value = (Convert.ToDouble(Convert.ToDecimal(dr.Item("線膨張係数"))) * 10 ^ 6).ToString("0.00")
                .Rows(0).Cells(clmPLAllDanmenseki.Name).Value = dr.Item("合計断面積")
                .Rows(0).Cells(clmPLChokkei.Name).Value = dr.Item("直径")
                .Rows(0).Cells(clmPLTaniWeight.Name).Value = dr.Item("重量")
                If rdoSi.Checked Then
                    .Rows(0).Cells(clmPLTyoryoku.Name).Value = dr.Item("張力_SI")
                Else
                    .Rows(0).Cells(clmPLTyoryoku.Name).Value = dr.Item("張力_CGS")
                End If
            End With

        Else
            ' With no selection, the combo accepts free text and gets a tinted background, so
            ' OpenFileInput can show a description of a file-loaded row that is not in the list.
            cmbShijiPL.DropDownStyle = ComboBoxStyle.DropDown
            cmbShijiPL.BackColor = Color.FromArgb(255, 251, 223)

            ' When no row has come from a file, the grid cells keep whatever values they already
            ' had.
            If _drOpenFileShijisenPL Is Nothing = False Then
                With dgvPowerLine1
                    .Rows(0).Cells(clmPLSyubetsu.Name).Value = _drOpenFileShijisenPL.Item("種別")
                    .Rows(0).Cells(clmPLSize.Name).Value = _drOpenFileShijisenPL.Item("サイズ")
                    If rdoSi.Checked Then
                        .Rows(0).Cells(clmPLDanseiKeisuu.Name).Value = _drOpenFileShijisenPL.Item("弾性係数_SI")
                    Else
                        .Rows(0).Cells(clmPLDanseiKeisuu.Name).Value = _drOpenFileShijisenPL.Item("弾性係数_CGS")
                    End If
                End With

                With dgvPowerLine2
                    ' These are the same column mappings and the same scaling as in the
                    ' selected-row branch, but the values come from the row stored when a file was
                    ' opened.
                    .Rows(0).Cells(clmPLSenBoutyouKeisuu.Name).Value = (Convert.ToDouble(Convert.ToDecimal(_drOpenFileShijisenPL.Item("線膨張係数"))) * 10 ^ 6).ToString("0.00")
                    .Rows(0).Cells(clmPLAllDanmenseki.Name).Value = _drOpenFileShijisenPL.Item("合計断面積")
                    .Rows(0).Cells(clmPLChokkei.Name).Value = _drOpenFileShijisenPL.Item("直径")
                    .Rows(0).Cells(clmPLTaniWeight.Name).Value = _drOpenFileShijisenPL.Item("重量")
                    If rdoSi.Checked Then
                        .Rows(0).Cells(clmPLTyoryoku.Name).Value = _drOpenFileShijisenPL.Item("張力_SI")
                    Else
                        .Rows(0).Cells(clmPLTyoryoku.Name).Value = _drOpenFileShijisenPL.Item("張力_CGS")
                    End If
                End With
            End If

        End If


    End Sub


    ''' <summary>
    ''' 支持線の種別により入力項目の表示を切替
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectShijisenViewChange()

        'SelectedIndex	0~1	Integer
        '選択項目
        'Ｗ．支持線  Ｐ．支持線  


        Select Case tclShijiSen.SelectedIndex

            ' Tab 0 is the rope support line and tab 1 is the power-line support line. Any other
            ' index, such as -1, leaves the label text unchanged.
            Case 0

                lblShijisenAnzenritsuName.Text = "支持線(ロープ)の必要安全率 sf："

            Case 1

                lblShijisenAnzenritsuName.Text = "支持線(電力線)の必要安全率 sf："

            Case Else

        End Select


    End Sub


    ''' <summary>
    ''' 支持線のチェック関数
    ''' </summary>
    ''' <param name="textbox"></param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeShijisen(ByVal textbox As TextBox)

        ' These defaults apply to any text box not matched below: a range of "0" to "0", no
        ' decimals and the format "0".
        Dim strMinValue As String = "0"
        Dim strMaxValue As String = "0"
        Dim intRound As Integer = 0
        Dim strFormat As String = "0"

        If textbox Is txtWRDanseiKeisuu Then

            ' The saved unit setting picks both the range and the precision. In one branch the
            ' range is 10.00 to 300.00 with two decimals; in the other it is 1.000 to 30.000 with
            ' three.
            If cfgFrmTMain.Default.TaniT Then
                strMinValue = "10.00"
                strMaxValue = "300.00"
                intRound = 2
                strFormat = "0.00"
            Else
                strMinValue = "1.000"
                strMaxValue = "30.000"
                intRound = 3
                strFormat = "0.000"
            End If

        ElseIf textbox Is txtShijisenAnzenritsu Then
            strMinValue = "1.0"
            strMaxValue = "10.0"
            intRound = 1
            strFormat = "0.0"

        End If

        ' The range check runs first, and the rounding below only sees the text it leaves behind.
        Check.CheckValueScope(textbox, strMinValue, strMaxValue, False, True)

        ' Non-empty text goes through MathSn.MyRoundDown with the field's digit count and is then
        ' formatted with the matching pattern, so "1.5" in the safety-factor box is shown as "1.5"
        ' and "2" as "2.0". Decimal.Parse throws if the text is still not a decimal number.
        If textbox.Text <> "" Then
            textbox.Text = MathSn.MyRoundDown(Decimal.Parse(textbox.Text), intRound, False, "").ToString(strFormat)
        End If

    End Sub

    ''' <summary>
    ''' 自重・雪荷重による弛度・支持間隔検討タブのチェック関数
    ''' </summary>
    ''' <param name="textbox"></param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeS01(ByVal textbox As TextBox)

        Dim strMinValue As String = "0"
        Dim strMaxValue As String = "0"
        Dim intRound As Integer = 0
        Dim strFormat As String = "0"

        ' Each branch sets the allowed range, the number of decimals and a display format for one
        ' field of this tab. The format always has as many decimals as intRound.
        If textbox Is txtSGTsurikinWeight Then
            strMinValue = "0.0"
            strMaxValue = "30.0"
            intRound = 1
            strFormat = "0.0"

        ElseIf textbox Is txtSGTsurikinDanmenseki Then
            strMinValue = "0.00"
            strMaxValue = "1.00"
            intRound = 2
            strFormat = "0.00"

        ElseIf textbox Is txtSGAvrTsurikinSpace Then
            strMinValue = "1.0"
            strMaxValue = "100.0"
            intRound = 1
            strFormat = "0.0"

        ElseIf textbox Is txtSGMinEnsenTension Then

            ' Only the minimum-tension field here depends on the unit setting: 0.00 to 10.00 with
            ' two decimals in one branch, and whole numbers from 0 to 1000 in the other.
            If cfgFrmTMain.Default.TaniT Then
                strMinValue = "0.00"
                strMaxValue = "10.00"
                intRound = 2
                strFormat = "0.00"
            Else
                strMinValue = "0"
                strMaxValue = "1000"
                intRound = 0
                strFormat = "0"
            End If

        ElseIf textbox Is txtSGWind Then
            strMinValue = "0"
            strMaxValue = "70"
            intRound = 0
            strFormat = "0"

        ElseIf textbox Is txtSGWidthRenketsuRopeTaniWeight Then
            strMinValue = "0.000"
            strMaxValue = "3.000"
            intRound = 3
            strFormat = "0.000"

        ElseIf textbox Is txtSGWidthRenketsuRopeChokkei Then
            strMinValue = "0.0"
            strMaxValue = "100.0"
            intRound = 1
            strFormat = "0.0"

        ElseIf textbox Is txtSGHeightRenketsuRopeTaniWeight Then
            strMinValue = "0.000"
            strMaxValue = "3.000"
            intRound = 3
            strFormat = "0.000"

        ElseIf textbox Is txtSGHeightRenketsuRopeRealLength Then
            strMinValue = "0.00"
            strMaxValue = "10.00"
            intRound = 2
            strFormat = "0.00"

        ElseIf textbox Is txtSGSaikaPlWrTaniWeight Then
            strMinValue = "0.000"
            strMaxValue = "6.000"
            intRound = 3
            strFormat = "0.000"

        ElseIf textbox Is txtSGSaikaPlWrChokkei Then
            strMinValue = "0.0"
            strMaxValue = "100.0"
            intRound = 1
            strFormat = "0.0"

        End If

        '値の範囲チェック
        Check.CheckValueScope(textbox, strMinValue, strMaxValue, False, True)

        ' This is the same rounding-and-format step as in CheckInputScopeShijisen. For example,
        ' with intRound 1 and format "0.0", an entry of 12 is shown as "12.0".
        If textbox.Text <> "" Then
            textbox.Text = MathSn.MyRoundDown(Decimal.Parse(textbox.Text), intRound, False, "").ToString(strFormat)
        End If

    End Sub

    ''' <summary>
    ''' 微風振動による動的たるみ幅の検討タブのチェック関数
    ''' </summary>
    ''' <param name="textbox"></param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeS02(ByVal textbox As TextBox)

        Dim strMinValue As String = "0"
        Dim strMaxValue As String = "0"
        Dim intRound As Integer = 0
        Dim strFormat As String = "0"

        If textbox Is txtMSKMaxSouteiTension Then

            ' The maximum assumed tension is the only unit-dependent field on this tab: 1.00 to
            ' 90.00 with two decimals in one branch, and whole numbers from 100 to 9000 in the
            ' other.
            If cfgFrmTMain.Default.TaniT Then
                strMinValue = "1.00"
                strMaxValue = "90.00"
                intRound = 2
                strFormat = "0.00"
            Else
                strMinValue = "100"
                strMaxValue = "9000"
                intRound = 0
                strFormat = "0"
            End If

        ElseIf textbox Is txtMSKWind Then
            strMinValue = "0"
            strMaxValue = "70"
            intRound = 0
            strFormat = "0"

        ElseIf textbox Is txtMSKTsurikinWeight Then
            strMinValue = "0.0"
            strMaxValue = "30.0"
            intRound = 1
            strFormat = "0.0"

        ElseIf textbox Is txtMSKTsurikinDanmenseki Then
            strMinValue = "0.00"
            strMaxValue = "1.00"
            intRound = 2
            strFormat = "0.00"

        ElseIf textbox Is txtMSKAvrTsurikinSpace Then
            strMinValue = "1.0"
            strMaxValue = "100.0"
            intRound = 1
            strFormat = "0.0"

        ElseIf textbox Is txtMSKWidthRenketsuRopeTaniWeight Then
            strMinValue = "0.000"
            strMaxValue = "3.000"
            intRound = 3
            strFormat = "0.000"

        ElseIf textbox Is txtMSKWidthRenketsuRopeChokkei Then
            strMinValue = "0.0"
            strMaxValue = "100.0"
            intRound = 1
            strFormat = "0.0"

        ElseIf textbox Is txtMSKHeightRenketsuRopeTaniWeight Then
            strMinValue = "0.000"
            strMaxValue = "3.000"
            intRound = 3
            strFormat = "0.000"

        ElseIf textbox Is txtMSKHeightRenketsuRopeRealLength Then
            strMinValue = "0.00"
            strMaxValue = "10.00"
            intRound = 2
            strFormat = "0.00"

        ElseIf textbox Is txtMSKSaikaPlWrTaniWeight Then
            strMinValue = "0.000"
            strMaxValue = "6.000"
            intRound = 3
            strFormat = "0.000"

        ElseIf textbox Is txtMSKSaikaPlWrChokkei Then
            strMinValue = "0.0"
            strMaxValue = "100.0"
            intRound = 1
            strFormat = "0.0"

        End If

        '値の範囲チェック
        Check.CheckValueScope(textbox, strMinValue, strMaxValue, False, True)

        ' This is the same rounding-and-format step as the other tab checks, applied only when the
        ' text is not empty.
        If textbox.Text <> "" Then
            textbox.Text = MathSn.MyRoundDown(Decimal.Parse(textbox.Text), intRound, False, "").ToString(strFormat)
        End If

    End Sub

    ''' <summary>
    ''' 未入力チェック関数
    ''' </summary>
    ''' <returns>未入力の項目がある場合は False</returns>
    ''' <remarks></remarks>
    Private Function CheckValueNothing(ByVal autoFocus As Boolean) As Boolean

        ' The table collects every blank control along with its tab order, so that only the
        ' earliest one in tab order is reported.
        Using dtblNull As New DataTable("未入力コントロール")
            ' TabOrder is stored as text, so the sort below compares strings; for example "10"
            ' sorts before "9".
            dtblNull.Columns.Add("TabIndex", GetType(String))
            dtblNull.Columns.Add("ControlName", GetType(String))

            '全ての 未入力になっている Gslsn08.Win.Forms.TextBox_Cust又は Gslsn08.Win.Forms.ComboBox_Cust を抽出
            For Each tempControl As Control In Gslsn08.Sys.FormControl.GetAllTxtCmbCustControls(Me)
                If TypeOf tempControl Is Gslsn08.Win.Forms.TextBox_Cust Then
                    Dim tempTxtCust As Gslsn08.Win.Forms.TextBox_Cust = CType(tempControl, Gslsn08.Win.Forms.TextBox_Cust)
                    ' A text box counts as blank only if it is empty, enabled and editable, so
                    ' disabled or read-only boxes never block saving or calculating.
                    If String.IsNullOrEmpty(tempTxtCust.Text) AndAlso tempTxtCust.Enabled AndAlso tempTxtCust.ReadOnly = False Then

                        ' The elastic-coefficient box is required only while the rope tab (index
                        ' 0) is selected.
                        If tempTxtCust Is Me.txtWRDanseiKeisuu Then
                            If tclShijiSen.SelectedIndex = 0 Then
                                dtblNull.Rows.Add(tempTxtCust.TabOrder, tempTxtCust.Name)
                            End If
                        Else
                            dtblNull.Rows.Add(tempTxtCust.TabOrder, tempTxtCust.Name)
                        End If

                    End If
                ElseIf TypeOf tempControl Is Gslsn08.Win.Forms.ComboBox_Cust Then
                    Dim tempCmbCust As Gslsn08.Win.Forms.ComboBox_Cust = CType(tempControl, Gslsn08.Win.Forms.ComboBox_Cust)
                    ' A combo counts as unselected only in DropDownList style, so a combo showing
                    ' a file-loaded row in DropDown style passes even though its index is -1.
                    If tempCmbCust.SelectedIndex = -1 AndAlso tempCmbCust.DropDownStyle = ComboBoxStyle.DropDownList Then
                        dtblNull.Rows.Add(tempCmbCust.TabOrder, tempCmbCust.Name)
                    End If
                End If
            Next

            '未入力項目が一つでもあれば
            If dtblNull.Rows.Count > 0 Then
                Dim dvwNullSort As New DataView(dtblNull)
                dvwNullSort.Sort = "TabIndex ASC"
                '未入力項目のタブオーダーで若いCustコントロールを抽出
                Dim tempControl As Control = Me.Controls.Find(dvwNullSort.Item(0)("ControlName").ToString, True)(0)
                If TypeOf tempControl Is Gslsn08.Win.Forms.TextBox_Cust Then
                    Dim tempTxtCust As Gslsn08.Win.Forms.TextBox_Cust = CType(tempControl, Gslsn08.Win.Forms.TextBox_Cust)
                    ' Focus moves only when the caller asks for it, but the message is shown
                    ' either way.
                    If autoFocus Then
                        tempTxtCust.Focus()
                    End If
                    MSG_NoInput(tempTxtCust.Name2)
                ElseIf TypeOf tempControl Is Gslsn08.Win.Forms.ComboBox_Cust Then
                    Dim tempCmbCust As Gslsn08.Win.Forms.ComboBox_Cust = CType(tempControl, Gslsn08.Win.Forms.ComboBox_Cust)
                    If autoFocus Then
                        tempCmbCust.Focus()
                    End If
                    MSG_NoSelect(tempCmbCust.Name2)
                End If
                ' One message is shown, for the earliest blank control only, and False tells the
                ' caller to stop.
                Return False
            Else
                Return True
            End If
        End Using

    End Function

    ''' <summary>
    ''' 現在の入力情報をファイルに保存する関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveFile()
        ' Nothing is saved while any required input is blank.
        If CheckValueNothing(True) = False Then
            Exit Sub
        End If

        Using SaveFileDialog1 As New SaveFileDialog

            With SaveFileDialog1
                .AddExtension = True
                .DefaultExt = "ttk"
                ' The suggested file name includes today's date in yyyyMMdd form.
                .FileName = "吊金延線単独径間(" & DateTime.Now.Date.ToString("yyyyMMdd") & ").ttk"
                .Filter = "吊金延線単独径間ファイル(*.ttk)|*.ttk"
                .Title = "保存先のファイルを選択してください"
                .RestoreDirectory = True
                .OverwritePrompt = True
                .CheckPathExists = True

                ' The inputs are collected before the dialog opens, so _InputValueData is
                ' refreshed even if the user cancels.
                Call InputDataCollect()

                If .ShowDialog() = DialogResult.OK Then
                    ' SaveToBinaryFile reports success as a Boolean, which picks between the OK
                    ' and failure messages.
                    If FIOsn.SaveToBinaryFile(_InputValueData, .FileName) = True Then
                        MSG_FileSaveOK(.FileName)
                    Else
                        MSG_FileSaveNotOK()
                    End If
                End If
            End With

        End Using
    End Sub

    ''' <summary>
    ''' ファイルを開く関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OpenFile()
        Using OpenFileDialog1 As New OpenFileDialog
            With OpenFileDialog1
                .Filter = "吊金延線単独径間ファイル(*.ttk)|*.ttk"
                .Title = "開くファイルを選択してください"
                .RestoreDirectory = True
                .CheckFileExists = True
                .CheckPathExists = True

                Dim ReturnObject As Object = Nothing
                ' The dialog is passed to FIOsn, which returns a result code and the loaded object
                ' through ReturnObject. Result codes other than NotType and OK show no message.
                Select Case FIOsn.OpenFromBinaryFile(OpenFileDialog1, ReturnObject)
                    Case FIOsn.FileSOResult.NotType
                        MSG_DamageFileOpen()
                    Case FIOsn.FileSOResult.OK
                        Try
                            ' If the stored object is not a ClsDataTandoku, DirectCast throws and
                            ' the catch reports a wrong file type. OpenFileInput handles its own
                            ' errors.
                            _InputValueData = DirectCast(ReturnObject, ClsDataTandoku)
                            Call OpenFileInput()

                            ' The path and the title change only after a successful cast and load.
                            _LoadFilePath = .FileName

                            ' The file name is taken after the last backslash. With no backslash,
                            ' LastIndexOf returns -1, the start becomes 0, and the whole string is
                            ' kept.
                            Dim fileNameStart As Integer = .FileName.LastIndexOf("\"c) + 1
                            Dim filename As String = .FileName.Substring(fileNameStart)

                            Me.Text = FormTitle & "---【" & filename & "】"


                        Catch theEx As Exception
                            MSG_FileOpenNotType("吊金車単独径間")
                        End Try

                End Select


            End With

        End Using

    End Sub
    ''' <summary>
    ''' 保存してあったファイルの内容を各入力欄に表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OpenFileInput()

        With _InputValueData
            Try

                ' Layout is paused while many controls change; the Finally block resumes it even
                ' when loading fails.
                Me.SuspendLayout()

                '計算単位系
                If .KentouTani Then
                    ' The unit system is applied before any values are written, so the fields
                    ' below are filled in the stored unit system.
                    TaniTrans("SI単位系 [ kN ]", False)
                Else
                    TaniTrans("CGS単位系 [ kgf ]", False)
                End If

                '支持線の種類
                Me.tclShijiSen.SelectedIndex = .Shijisen

                '支持線(ロープ)選択
                _drOpenFileShijisenWR = .Shijisen_WR
                ' When the index is already -1, assigning -1 raises no SelectedIndexChanged event,
                ' so the view change is called directly. Otherwise, the assignment is left to
                ' raise that event.
                If cmbShijiWR.SelectedIndex = -1 Then
                    WireRopeViewChange()
                Else
                    cmbShijiWR.SelectedIndex = -1
                End If
                ' The combo shows a description built from the file row. Each digit of 線種 is
                ' replaced by a class label; for example "2" becomes "B種" and "0" is removed.
                cmbShijiWR.Text = _drOpenFileShijisenWR.Item("種別").ToString & " " & _
                                  _drOpenFileShijisenWR.Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " & _
                                  _drOpenFileShijisenWR.Item("径").ToString & "[mm]"

                '支持線の断面に対する弾性係数の割合
                Me.txtWRDanseiKeisuu.Text = .Shijisen_WRDanseiKeisuu


                '支持線(電力線)
                _drOpenFileShijisenPL = .Shijisen_PL
                ' This is the same rule as for the rope combo: run the view change directly only
                ' when no index change event would fire.
                If cmbShijiPL.SelectedIndex = -1 Then
                    PowerLineViewChange()
                Else
                    cmbShijiPL.SelectedIndex = -1
                End If
                cmbShijiPL.Text = _drOpenFileShijisenPL.Item("種別").ToString & " " & _
                _drOpenFileShijisenPL.Item("サイズ").ToString & "[mm²]"

                '支持線の必要安全率
                Me.txtShijisenAnzenritsu.Text = .Shijisen_Anzenritsu

                '自重・雪荷重による弛度・支持間隔検討タブの各項目
                Me.txtSGTsurikinWeight.Text = .SG_TsurikinWeight
                Me.txtSGTsurikinDanmenseki.Text = .SG_TsurikinDanmenseki
                Me.txtSGAvrTsurikinSpace.Text = .SG_AvrTsurikinSpace
                Me.txtSGMinEnsenTension.Text = .SG_MinEnsenTension
                Me.txtSGWind.Text = .SG_Wind
                Me.txtSGWidthRenketsuRopeTaniWeight.Text = .SG_WidthRenketsuRopeTaniWeight
                Me.txtSGWidthRenketsuRopeChokkei.Text = .SG_WidthRenketsuRopeChokkei
                Me.txtSGHeightRenketsuRopeTaniWeight.Text = .SG_HeightRenketsuRopeTaniWeight
                Me.txtSGHeightRenketsuRopeRealLength.Text = .SG_HeightRenketsuRopeRealLength
                Me.txtSGSaikaPlWrTaniWeight.Text = .SG_SaikaPLWRTaniWeight
                Me.txtSGSaikaPlWrChokkei.Text = .SG_SaikaPLWRChokkei

                '微風振動による動的たるみ幅の検討タブの各項目
                Me.txtMSKMaxSouteiTension.Text = .MSK_MaxSouteiTension
                Me.txtMSKWind.Text = .MSK_Wind
                Me.txtMSKTsurikinWeight.Text = .MSK_TsurikinWeight
                Me.txtMSKTsurikinDanmenseki.Text = .MSK_TsurikinDanmenseki
                Me.txtMSKAvrTsurikinSpace.Text = .MSK_AvrTsurikinSpace
                Me.txtMSKWidthRenketsuRopeTaniWeight.Text = .MSK_WidthRenketsuRopeTaniWeight
                Me.txtMSKWidthRenketsuRopeChokkei.Text = .MSK_WidthRenketsuRopeChokkei
                Me.txtMSKHeightRenketsuRopeTaniWeight.Text = .MSK_HeightRenketsuRopeTaniWeight
                Me.txtMSKHeightRenketsuRopeRealLength.Text = .MSK_HeightRenketsuRopeRealLength
                Me.txtMSKSaikaPlWrTaniWeight.Text = .MSK_SaikaPLWRTaniWeight
                Me.txtMSKSaikaPlWrChokkei.Text = .MSK_SaikaPLWRChokkei

                ' The success message is inside the Try, so it appears only if every field above
                ' was set without an exception.
                MSG_FileOpenOK()

            Catch ex As Exception
                ' Any failure while filling the fields shows one message. Fields already set
                ' before the failure keep their new values.
                MSG_FileOpenNotOK()


            Finally
                Me.ResumeLayout(False)


            End Try

        End With

    End Sub

    ''' <summary>
    ''' 現在入力されている値を収集する関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InputDataCollect()

        Using ivd As New ClsDataTandoku()

            '計算単位系
            ivd.KentouTani = rdoSi.Checked

            '支持線の種類
            ivd.Shijisen = tclShijiSen.SelectedIndex

            '支持線（ロープ）
            Dim inputShijisenWR As DataTable = _dtWR.Clone
            inputShijisenWR.TableName = "選択支持線(ロープ)"
            ' With no selection, the row from the opened file is stored; otherwise the master row
            ' at the combo's index is copied.
            If cmbShijiWR.SelectedIndex = -1 Then
                inputShijisenWR.ImportRow(_drOpenFileShijisenWR)
            Else
                inputShijisenWR.ImportRow(_dtWR.Rows(cmbShijiWR.SelectedIndex))
            End If
            ivd.Shijisen_WRDt = inputShijisenWR

            '支持線の断面に対する弾性荷重の割合
            ivd.Shijisen_WRDanseiKeisuu = txtWRDanseiKeisuu.Text

            '支持線（電力線）
            Dim inputShijisenPL As DataTable = _dtPL.Clone
            inputShijisenPL.TableName = "選択支持線(電力線)"
            ' The power-line row follows the same rule: the file row when nothing is selected,
            ' otherwise the master row at the selected index.
            If cmbShijiPL.SelectedIndex = -1 Then
                inputShijisenPL.ImportRow(_drOpenFileShijisenPL)
            Else
                inputShijisenPL.ImportRow(_dtPL.Rows(cmbShijiPL.SelectedIndex))
            End If
            ivd.Shijisen_PLDt = inputShijisenPL

            '支持線の必要安全率
            ivd.Shijisen_Anzenritsu = txtShijisenAnzenritsu.Text

            '自重・雪荷重による弛度・支持間隔検討タブの各項目
            ivd.SG_TsurikinWeight = txtSGTsurikinWeight.Text
            ivd.SG_TsurikinDanmenseki = txtSGTsurikinDanmenseki.Text
            ivd.SG_AvrTsurikinSpace = txtSGAvrTsurikinSpace.Text
            ivd.SG_MinEnsenTension = txtSGMinEnsenTension.Text
            ivd.SG_Wind = txtSGWind.Text
            ivd.SG_WidthRenketsuRopeTaniWeight = txtSGWidthRenketsuRopeTaniWeight.Text
            ivd.SG_WidthRenketsuRopeChokkei = txtSGWidthRenketsuRopeChokkei.Text
            ivd.SG_HeightRenketsuRopeTaniWeight = txtSGHeightRenketsuRopeTaniWeight.Text
            ivd.SG_HeightRenketsuRopeRealLength = txtSGHeightRenketsuRopeRealLength.Text
            ivd.SG_SaikaPLWRTaniWeight = txtSGSaikaPlWrTaniWeight.Text
            ivd.SG_SaikaPLWRChokkei = txtSGSaikaPlWrChokkei.Text

            '微風振動による動的たるみ幅の検討タブの各項目
            ivd.MSK_MaxSouteiTension = txtMSKMaxSouteiTension.Text
            ivd.MSK_Wind = txtMSKWind.Text
            ivd.MSK_TsurikinWeight = txtMSKTsurikinWeight.Text
            ivd.MSK_TsurikinDanmenseki = txtMSKTsurikinDanmenseki.Text
            ivd.MSK_AvrTsurikinSpace = txtMSKAvrTsurikinSpace.Text
            ivd.MSK_WidthRenketsuRopeTaniWeight = txtMSKWidthRenketsuRopeTaniWeight.Text
            ivd.MSK_WidthRenketsuRopeChokkei = txtMSKWidthRenketsuRopeChokkei.Text
            ivd.MSK_HeightRenketsuRopeTaniWeight = txtMSKHeightRenketsuRopeTaniWeight.Text
            ivd.MSK_HeightRenketsuRopeRealLength = txtMSKHeightRenketsuRopeRealLength.Text
            ivd.MSK_SaikaPLWRTaniWeight = txtMSKSaikaPlWrTaniWeight.Text
            ivd.MSK_SaikaPLWRChokkei = txtMSKSaikaPlWrChokkei.Text

            ' The collected object replaces the form's current input data, which SaveFile and
            ' CalcStart then use.
            _InputValueData = ivd

        End Using
    End Sub

    ''' <summary>
    ''' 計算開始の関数
    ''' 入力情報のチェック⇒ClsCalcTの作成⇒FrmTSubの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcStart()

        '未入力項目チェック、範囲チェック
        If CheckValueNothing(True) = False Then
            ' The calculation does not start while any required input is blank.
            Exit Sub
        End If

        ' The inputs are collected right before calculating, so the calculation sees the current
        ' screen values.
        Call InputDataCollect()

        Using tempClsCalcT As New ClsCalcT
            ' The calculator is kept on the form and the sub form opens only when CalcSyoki
            ' returns True.
            If tempClsCalcT.CalcSyoki(_InputValueData) = True Then
                _IstCalcT = tempClsCalcT

                '計算用サブフォームの表示・処理（結果も）
                Dim frmSub As New FrmTSub
                Try
                    ' The sub form is modal and owned by this form. Any exception it raises is
                    ' shown in a message box titled with the form title.
                    frmSub.ShowDialog(Me)
                Catch ex As Exception
                    MessageBox.Show(Me, ex.Message, FormTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    ' The sub form is disposed whether the dialog closed normally or threw.
                    frmSub.Dispose()
                End Try
            End If
        End Using

    End Sub

#Region "マスター"

    ''' <summary>
    ''' 支持線(ロープ)のマスター編集
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WireRopeMainte()

        Dim FrmWM As New DMWire.FrmWireMainte

        ' The rope master is reloaded and the combos rebuilt only when the maintenance dialog
        ' returns Yes.
        Select Case Cls.ClsMsp.WireRopeDataMainte(FrmWM)

            Case Windows.Forms.DialogResult.Yes
                _dtWR.Clear()
                _dtWR = Cls.ClsDB.GetWireDt()
                Call CmbSettings()
        End Select

        ' Calculation is enabled only when both master tables have rows. An empty rope table
        ' disables it and shows a message; an empty power-line table leaves the current state as
        ' it is.
        If _dtWR.Rows.Count = 0 Then
            btnCalc.Enabled = False
            tspCalc.Enabled = False
            MSG_WireDataNotFound()
        ElseIf _dtPL.Rows.Count > 0 Then
            btnCalc.Enabled = True
            tspCalc.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' 支持線(電力線)のマスター編集
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PowerLineMainte()

        Dim FrmPM As New DMPowerLine.FrmPowerLineDataMainte

        ' The power-line master is reloaded and the combos rebuilt only when the maintenance
        ' dialog returns Yes.
        Select Case Cls.ClsMsp.PowerLineDataMainte(FrmPM)

            Case Windows.Forms.DialogResult.Yes
                _dtPL.Clear()
                _dtPL = Cls.ClsDB.GetPowerLineDt()
                Call CmbSettings()

        End Select

        ' This mirrors the rope check: an empty power-line table disables calculation, and it is
        ' re-enabled only if the rope table also has rows.
        If _dtPL.Rows.Count = 0 Then
            btnCalc.Enabled = False
            tspCalc.Enabled = False
            MSG_PowerLineDataNotFound()
        ElseIf _dtWR.Rows.Count > 0 Then
            btnCalc.Enabled = True
            tspCalc.Enabled = True
        End If


    End Sub

#End Region

End Class
