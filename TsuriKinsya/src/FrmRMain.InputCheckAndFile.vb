' Checks numeric text boxes in the ENS03, TKS02 and TKS03 groups, checks the form for missing
' input, and saves or loads the form's data as a binary .trk file. Each range check picks a
' minimum, maximum, decimal count and format pattern based on which text box it was handed, with
' some ranges switched by the rdoSi radio button. It then runs Sys.Check.CheckValueScope and
' rewrites the text. SaveFile first calls CheckValueNothing, then InputDataCollect fills
' _InputValueData, which Sys.FIOsn writes to disk. OpenFile reads that object back into
' _InputValueData, and OpenFileInput pushes it onto the controls, handing each tab to its own
' OpenFileInputSub routine, which keeps the chosen wire rows in the _AryDrOpenFile arrays.
Imports Gslsn08
Imports PLCMessage.Share
Imports PLCMessage.S010TsuriKinsya

Partial Public Class FrmRMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' 人が入力した段に対して入力された時（S02_Ensenji）
    ''' </summary>
    ''' <param name="textbox"></param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeEnsenjiS03(ByVal textbox As System.Windows.Forms.TextBox)
        ' These are the defaults used when the text box matches none of the branches below: a
        ' range of 0 to 0, no decimals and the pattern "0". iDeme is the decimal count passed to
        ' the rounding call and ikihon the format pattern, so each branch sets them as a pair, for
        ' instance 2 with "0.00".
        Dim iScopeMin As String = "0"
        Dim iScopeMax As String = "0"
        Dim iDeme As Integer = 0
        Dim ikihon As String = "0"

        ' Branches compare references with Is, so only these exact ENS03 controls are matched; a
        ' text box from another group falls through to the defaults.
        If textbox Is txtENS03_SentanWeight Then '先端重量
            iScopeMin = "0"
            iScopeMax = "99"
            iDeme = 0
            ikihon = "0"
        ElseIf textbox Is txtENS03_SentanWeightOther Then '先端以外重量
            iScopeMin = "0"
            iScopeMax = "99"
            iDeme = 0
            ikihon = "0"
        ElseIf textbox Is txtENS03_TsuriWeight Then 'Tsuri_Wight'
            iScopeMin = "1.00"
            iScopeMax = "10.00"
            iDeme = 2
            ikihon = "0.00"
        ElseIf textbox Is txtENS03_TsuriDanmenseki Then 'Tsuri_Danmenseki Span指定にあわせ小数点２位'
            iScopeMin = "0.00"
            iScopeMax = "4.00"
            iDeme = 2
            ikihon = "0.00"
        ElseIf textbox Is txtENS03_TsuriSpace Then 'Tsuri_Space
            iScopeMin = "1"
            iScopeMax = "50"
            iDeme = 0
            ikihon = "0"
        ElseIf textbox Is txtENS03_ShijikiWeight Then 'Shijiki_Wight 指示器重量
            iScopeMin = "1.00"
            iScopeMax = "100.00"
            iDeme = 2
            ikihon = "0.00"
        ElseIf textbox Is txtENS03_MaxShijiTenTension Then 'MaxShijiTenTension
            ' The tension range depends on the unit radio button: with rdoSi checked it is 1.00 to
            ' 150.00 with two decimals, otherwise whole numbers from 100 to 15000, a factor of 100
            ' between the two scales.
            If rdoSi.Checked = True Then
                iScopeMin = "1.00"
                iScopeMax = "150.00"
                iDeme = 2
                ikihon = "0.00"
            Else
                iScopeMin = "100"
                iScopeMax = "15000"
                iDeme = 0
                ikihon = "0"
            End If
            '風速の上限変更
        ElseIf textbox Is txtENS03_SGWind Then 'SGWind
            iScopeMin = "0"
            iScopeMax = "40"
            iDeme = 0
            ikihon = "0"
        End If
        ' The range check runs before reformatting, and the text is parsed only when it is not
        ' empty afterwards, so a blank box stays blank instead of reaching Decimal.Parse, which
        ' throws on an empty string.
        Call Sys.Check.CheckValueScope(textbox, iScopeMin, iScopeMax, False, True)
        If Not textbox.Text = "" Then
            ' The value goes to MyRoundDown with the branch's decimal count, and the result is
            ' formatted with ikihon, so the box always shows a fixed number of places; a result of
            ' 3.4 with the pattern "0.00" is written back as "3.40".
            textbox.Text = Sys.MathSn.MyRoundDown(Decimal.Parse(textbox.Text), iDeme, False, "").ToString(ikihon)
        End If
    End Sub
    ''' <summary>
    ''' 人が入力した段に対して入力された時（TKS02_Hakkou）
    ''' </summary>
    ''' <param name="textbox"></param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeKaisyuujiS02(ByVal textbox As System.Windows.Forms.TextBox)
        ' Same defaults as the ENS03 check: a text box not matched below is checked against 0 to 0
        ' with no decimals.
        Dim iScopeMin As String = "0"
        Dim iScopeMax As String = "0"
        Dim iDeme As Integer = 0
        Dim ikihon As String = "0"

        If textbox Is txtTKS02_ShijiDanseiKeisuu Then
            ' The DanseiKeisuu box is checked only when the RD combo has its first entry selected;
            ' for any other entry the method exits before both the range check and the
            ' reformatting, leaving the text exactly as typed.
            If Me.cmbTKS02_ShijiRD.SelectedIndex = 0 Then
                ' With rdoSi checked the range is 10.00 to 300.00 with two decimals; otherwise it
                ' is 1.000 to 30.000 with three.
                If rdoSi.Checked = True Then
                    iScopeMin = "10.00"
                    iScopeMax = "300.00"
                    iDeme = 2
                    ikihon = "0.00"
                Else
                    iScopeMin = "1.000"
                    iScopeMax = "30.000"
                    iDeme = 3
                    ikihon = "0.000"
                End If
            Else
                Exit Sub
            End If
        ElseIf textbox Is txtTKS02_ShijiTensionZoukaritsu Then
            ' The TensionZoukaritsu boxes here and below share the fixed range 0.000 to 1.000 with
            ' three decimals, whatever the unit setting.
            iScopeMin = "0.000"
            iScopeMax = "1.000"
            iDeme = 3
            ikihon = "0.000"
        ElseIf textbox Is txtTKS02_HuzokuIniTension Then
            ' HuzokuIniTension and RenketsuRopeIniTension use the same unit switch: 0.01 to 10.00
            ' with two decimals when rdoSi is checked, else whole numbers from 1 to 1000.
            If rdoSi.Checked = True Then
                iScopeMin = "0.01"
                iScopeMax = "10.00"
                iDeme = 2
                ikihon = "0.00"
            Else
                iScopeMin = "1"
                iScopeMax = "1000"
                iDeme = 0
                ikihon = "0"
            End If
        ElseIf textbox Is txtTKS02_HuzokuTensionZoukaritsu Then
            iScopeMin = "0.000"
            iScopeMax = "1.000"
            iDeme = 3
            ikihon = "0.000"
        ElseIf textbox Is txtTKS02_RenketsuRopeIniTension Then
            If rdoSi.Checked = True Then
                iScopeMin = "0.01"
                iScopeMax = "10.00"
                iDeme = 2
                ikihon = "0.00"
            Else
                iScopeMin = "1"
                iScopeMax = "1000"
                iDeme = 0
                ikihon = "0"
            End If
        ElseIf textbox Is txtTKS02_RenketsuRopeTensionZoukaritsu Then
            iScopeMin = "0.000"
            iScopeMax = "1.000"
            iDeme = 3
            ikihon = "0.000"

        End If
        ' Every box except the DanseiKeisuu box with a non-first RD entry reaches this point; an
        ' unmatched box is checked against the 0-to-0 defaults.
        Call Sys.Check.CheckValueScope(textbox, iScopeMin, iScopeMax, False, True)
        If Not textbox.Text = "" Then
            textbox.Text = Sys.MathSn.MyRoundDown(Decimal.Parse(textbox.Text), iDeme, False, "").ToString(ikihon)
        End If
    End Sub
    ''' <summary>
    ''' 人が入力した段に対して入力された時
    ''' </summary>
    ''' <param name="textbox"></param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeKaisyuujiS03(ByVal textbox As System.Windows.Forms.TextBox)
        ' Mirrors CheckInputScopeEnsenjiS03 with the same ranges, decimal counts and rdoSi switch,
        ' applied to the TKS03 controls; a range changed in one method is not picked up by the
        ' other.
        Dim iScopeMin As String = "0"
        Dim iScopeMax As String = "0"
        Dim iDeme As Integer = 0
        Dim ikihon As String = "0"

        If textbox Is txtTKS03_SyuutanWeight Then '先端重量
            iScopeMin = "0"
            iScopeMax = "99"
            iDeme = 0
            ikihon = "0"
        ElseIf textbox Is txtTKS03_SyuutanWeightOther Then '先端以外重量
            iScopeMin = "0"
            iScopeMax = "99"
            iDeme = 0
            ikihon = "0"
        ElseIf textbox Is txtTKS03_TsuriWeight Then 'Tsuri_Wight
            iScopeMin = "1.00"
            iScopeMax = "10.00"
            iDeme = 2
            ikihon = "0.00"
        ElseIf textbox Is txtTKS03_TsuriDanmenseki Then 'Tsuri_Danmenseki
            iScopeMin = "0.00"
            iScopeMax = "4.00"
            iDeme = 2
            ikihon = "0.00"
        ElseIf textbox Is txtTKS03_TsuriSpace Then 'Tsuri_Space
            iScopeMin = "1"
            iScopeMax = "50"
            iDeme = 0
            ikihon = "0"
        ElseIf textbox Is txtTKS03_ShijikiWeight Then 'Shijiki_Wight 指示器重量
            iScopeMin = "1.00"
            iScopeMax = "100.00"
            iDeme = 2
            ikihon = "0.00"
        ElseIf textbox Is txtTKS03_MaxShijiTenTension Then 'MaxShijiTenTension 物理端張力
            If rdoSi.Checked = True Then
                iScopeMin = "1.00"
                iScopeMax = "150.00"
                iDeme = 2
                ikihon = "0.00"
            Else
                iScopeMin = "100"
                iScopeMax = "15000"
                iDeme = 0
                ikihon = "0"
            End If
            '風速の上限変更
        ElseIf textbox Is txtTKS03_SGWind Then 'SGWind 風速
            iScopeMin = "0"
            iScopeMax = "40"
            iDeme = 0
            ikihon = "0"
        End If
        ' Same sequence as the other checks: range check first, then parse and reformat only when
        ' text remains.
        Call Sys.Check.CheckValueScope(textbox, iScopeMin, iScopeMax, False, True)
        If Not textbox.Text = "" Then
            textbox.Text = Sys.MathSn.MyRoundDown(Decimal.Parse(textbox.Text), iDeme, False, "").ToString(ikihon)
        End If
    End Sub
    ''' <summary>
    ''' 設計条件1データグリッドの未入力コントロールをチェックする
    ''' </summary>
    ''' <returns>データが存在しない時にはFalse,存在する時にはTrue</returns>
    ''' <remarks></remarks>
    Private Function CheckValueNothing(ByVal autoFocus As Boolean) As Boolean
        '未入力項目の内、一番TabIndexが若い行、コントロールを取得してフォーカスを当てる
        Dim dgv1 As Gslsn08.Win.Forms.DataGridView_Cust
        ' The grid is scanned row by row, left to right, so the first empty editable cell in that
        ' order is selected and reported; the scan stops at the first hit and the control checks
        ' below are skipped.
        dgv1 = dgvS01
        For i As Integer = 0 To dgv1.RowCount - 1
            For j As Integer = 0 To dgv1.ColumnCount - 1
                ' Read-only cells are ignored; a cell whose value converts to an empty string
                ' counts as missing.
                If dgv1.Rows(i).Cells(j).ReadOnly = False AndAlso
                    String.IsNullOrEmpty(dgv1.Rows(i).Cells(j).Value.ToString) = True Then
                    ' Focus and the current cell move before the message box is shown, whatever
                    ' autoFocus says, and the message gives a one-based row number, so row index 0
                    ' is reported as row 1.
                    dgv1.Select()
                    dgv1.CurrentCell = dgv1(j, i)
                    Gslsn08.Win.Forms.MessageBoxCust.Show("設計条件1の【" + (i + 1).ToString +
                    "行目の " + dgv1.Columns(j).Name + " 】に未入力項目が存在します。", "値の未入力",
                    MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                    Return False
                End If
            Next

        Next

        ' The table lives only for this call; Using disposes it on every return path, including
        ' the returns inside the block.
        Using dtError As System.Data.DataTable = New System.Data.DataTable("未入力コントロール")
            'テーブル作成（タブオーダーの番号とコントロールの名前を保持する）
            dtError.Columns.Add("TabIndex", GetType(String))
            ' Both columns are typed String and TabIndex is filled from each control's TabOrder,
            ' so the sort below compares text: a TabOrder of 10 sorts ahead of 9.
            dtError.Columns.Add("ControlName", GetType(String))
            'タブ状態を見て必要なControl配列を取得する
            Dim objFormControls As System.Windows.Forms.Control()
            ' Only the controls of the tab selected in tclJyoutaiSettei are checked: index 0 uses
            ' tabTenkai, 1 tabEnsen and 2 tabKaisyuu.
            Select Case tclJyoutaiSettei.SelectedIndex
                Case 0
                    objFormControls = Sys.FormControl.GetAllTxtCmbCustControls(tabTenkai)
                Case 1
                    objFormControls = Sys.FormControl.GetAllTxtCmbCustControls(tabEnsen)
                Case 2
                    objFormControls = Sys.FormControl.GetAllTxtCmbCustControls(tabKaisyuu)
                Case Else
                    objFormControls = Nothing
            End Select
            '各種コントロールチェック
            For Each objBase As Control In objFormControls
                ' A custom text box counts as missing when it is empty, enabled and editable;
                ' disabled or read-only boxes are never reported.
                If TypeOf objBase Is Gslsn08.Win.Forms.TextBox_Cust Then
                    Dim ctltxtCus As Gslsn08.Win.Forms.TextBox_Cust = CType(objBase, Gslsn08.Win.Forms.TextBox_Cust)
                    If String.IsNullOrEmpty(ctltxtCus.Text) AndAlso ctltxtCus.Enabled AndAlso ctltxtCus.ReadOnly = False Then
                        dtError.Rows.Add(ctltxtCus.TabOrder, ctltxtCus.Name)
                    End If
                ElseIf TypeOf objBase Is Gslsn08.Win.Forms.ComboBox_Cust Then
                    Dim ctlcmbCus As Gslsn08.Win.Forms.ComboBox_Cust = CType(objBase, Gslsn08.Win.Forms.ComboBox_Cust)
                    ' A custom combo box counts as missing only when it has no selection, uses the
                    ' DropDownList style and is enabled; combos of other styles are not reported
                    ' even with SelectedIndex -1.
                    If ctlcmbCus.SelectedIndex = -1 AndAlso ctlcmbCus.DropDownStyle = ComboBoxStyle.DropDownList AndAlso ctlcmbCus.Enabled Then
                        dtError.Rows.Add(ctlcmbCus.TabOrder, ctlcmbCus.Name)
                    End If
                End If
            Next
            '未入力コントロールがある場合は、該当項目にフォーカスを当て、メッセージを表示する
            If dtError.Rows.Count > 0 Then
                ' The DataView sorts the collected rows so that row 0 is the missing control with
                ' the lowest TabIndex text.
                Dim dvSort As System.Data.DataView = New System.Data.DataView(dtError)
                dvSort.Sort = "TabIndex ASC"
                ' The name is looked up again with a recursive Controls.Find over the whole form,
                ' and the first match is taken.
                Dim ctlTarget As Control = Me.Controls.Find(dvSort(0).Item("ControlName").ToString, True)(0)
                If TypeOf ctlTarget Is Gslsn08.Win.Forms.TextBox_Cust Then
                    Dim ctltxtCus As Gslsn08.Win.Forms.TextBox_Cust = CType(ctlTarget, Gslsn08.Win.Forms.TextBox_Cust)
                    ' autoFocus decides only whether focus moves; the message naming the control's
                    ' Name2 is shown either way, and the result is False in both cases.
                    If autoFocus = True Then
                        ctltxtCus.Focus()
                    End If
                    MSG_NoInput(ctltxtCus.Name2)
                ElseIf TypeOf ctlTarget Is Gslsn08.Win.Forms.ComboBox_Cust Then
                    Dim ctlcmbCus As Gslsn08.Win.Forms.ComboBox_Cust = CType(ctlTarget, Gslsn08.Win.Forms.ComboBox_Cust)
                    If autoFocus = True Then
                        ctlcmbCus.Focus()
                    End If
                    ' A missing combo gets the no-selection message instead of the no-input one.
                    MSG_NoSelect(ctlcmbCus.Name2)
                End If
                Return False
            Else
                ' True means neither the grid nor the selected tab has anything missing.
                Return True
            End If
        End Using
    End Function
    ''' <summary>
    ''' ファイル名称を付けてファイルに保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveFile()
        ' Saving is refused while anything is missing; CheckValueNothing has already shown the
        ' message and moved focus.
        If CheckValueNothing(True) = False Then
            Exit Sub
        End If
        Using dlg As SaveFileDialog = New SaveFileDialog
            dlg.AddExtension = True
            dlg.DefaultExt = "trk"
            ' The suggested name carries the current date in yyyyMMdd form before the .trk
            ' extension, and OverwritePrompt makes the dialog ask before an existing file is
            ' replaced.
            dlg.FileName = "吊金延線連続径間(" & Date.Now.Date.ToString("yyyyMMdd") & ").trk"
            dlg.Filter = "吊金延線連続径間ファイル(*.trk)|*.trk"
            dlg.Title = "保存先のファイルを選択してください"
            dlg.RestoreDirectory = True
            dlg.OverwritePrompt = True
            dlg.CheckPathExists = True
            'データをクラスに入れ込む
            InputDataCollect()
            ' InputDataCollect runs before the dialog opens, so _InputValueData reflects the form
            ' even when the user cancels. Only the OK result writes that object to the chosen
            ' file, and the True or False from SaveToBinaryFile picks the message.
            If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                If Sys.FIOsn.SaveToBinaryFile(_InputValueData, dlg.FileName) = True Then
                    MSG_FileSaveOK(dlg.FileName)
                Else
                    MSG_FileSaveNotOK()
                End If
            End If
        End Using
    End Sub
    ''' <summary>
    ''' ファイルを開く
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OpenFile()
        ' OpenFromBinaryFile receives the configured dialog and returns the read object through
        ' obj; results other than Err and OK fall through the Select with no message and no change
        ' to the form.
        Using dlg As OpenFileDialog = New OpenFileDialog
            dlg.Filter = "吊金延線連続径間ファイル(*.trk)|*.trk"
            dlg.Title = "開くファイルを選択してください"
            dlg.RestoreDirectory = True
            dlg.CheckFileExists = True
            dlg.CheckPathExists = True
            Dim obj As Object = Nothing
            Select Case Sys.FIOsn.OpenFromBinaryFile(dlg, obj)
                Case Sys.FIOsn.FileSOResult.Err
                    MSG_DamageFileOpen()
                Case Sys.FIOsn.FileSOResult.OK
                    ' A failed cast to ClsDataRenzoku shows the wrong-type message, and because
                    ' the cast happens before the assignment, _InputValueData keeps its previous
                    ' object in that case.
                    Try
                        '読み込んだデータをメインフォームのプロパティへ入れる
                        _InputValueData = CType(obj, Cls.ClsDataRenzoku)
                        '読み込んだデータをメインフォームへ表示
                        Call OpenFileInput()
                        ' OpenFileInput reports its own load errors and returns normally, so the
                        ' path and title are set after it in either case.
                        _LoadFilePath = dlg.FileName
                        ' The display name is the text after the last backslash; with no backslash
                        ' LastIndexOf gives -1, iLast becomes 0 and the whole name is used, so
                        ' D:\work\a.trk gives a.trk.
                        Dim iLast As Integer = dlg.FileName.LastIndexOf("\"c) + 1
                        Dim sDispName As String = dlg.FileName.Substring(iLast)
                        Me.Text = FormTitle + "---【" + sDispName + "】"
                    Catch ex As Exception
                        MSG_FileOpenNotType("吊金車連続径間")
                    End Try
            End Select
        End Using
    End Sub
    ''' <summary>
    ''' ファイルのデータをメインフォームへ表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OpenFileInput()

        ' shokiFLG stays True unless the file's grid data is not taken over; it only chooses which
        ' message is shown at the end.
        Dim shokiFLG As Boolean = True
        With _InputValueData
            Try
                ' Layout is suspended while many controls change and resumed in Finally, so it is
                ' restored even when loading fails and the method exits early.
                Me.SuspendLayout()
                '単位系
                If .KentouTani = True Then
                    ' KentouTani True selects the SI label and False the CGS one; TaniTrans runs
                    ' before any saved value is written into the controls.
                    Call TaniTrans("SI単位系 [ kN ]", False)
                Else
                    Call TaniTrans("CGS単位系 [ kgf ]", False)
                End If

                'S01
                Me.cmbS01EnsenArm.SelectedIndex = .S01_EnsenShiyouArm
                Me.cmbS01ShijitenKouteisa.SelectedIndex = .S01_ShijitenKouteisa
                ' Saved c and δ values are taken over only when the file's LineName equals the
                ' current one, or when the ControlCode matches and both tables have the same
                ' number of rows. Otherwise the grid is left as is and the other-line message is
                ' shown at the end.
                If _LineName = .LineName OrElse (_ControlCode = .ControlCode AndAlso _dtEnsen.Rows.Count = .S01_dtJyuudanDataCD.Rows.Count) Then
                    ' The loop stops at the shorter table, so with 5 current rows and 7 saved rows
                    ' only rows 0 to 4 are considered.
                    For i As Integer = 0 To Math.Min(_dtEnsen.Rows.Count, .S01_dtJyuudanDataCD.Rows.Count) - 1
                        ' A row is copied when the saved c is present and non-zero and the current
                        ' c is either empty or non-zero; a current row whose c is exactly 0 keeps
                        ' its values, and δ is always copied together with c.
                        If Not String.IsNullOrEmpty(.S01_dtJyuudanDataCD.Rows(i)("c(m)").ToString) AndAlso
                            Convert.ToDouble(.S01_dtJyuudanDataCD.Rows(i)("c(m)")) <> 0 Then
                            If String.IsNullOrEmpty(_dtEnsen.Rows(i)("c(m)").ToString) OrElse
                              (Not String.IsNullOrEmpty(_dtEnsen.Rows(i)("c(m)").ToString) AndAlso
                               Convert.ToDouble(_dtEnsen.Rows(i)("c(m)")) <> 0) Then
                                _dtEnsen.Rows(i)("c(m)") = .S01_dtJyuudanDataCD.Rows(i)("c(m)")
                                _dtEnsen.Rows(i)("δ(m)") = .S01_dtJyuudanDataCD.Rows(i)("δ(m)")
                            End If
                        End If
                    Next
                Else
                    shokiFLG = False
                End If
                ' The saved tab index is applied first; all three tabs are then filled, whichever
                ' one is showing.
                Me.tclJyoutaiSettei.SelectedIndex = .J01_jyoutai
                Call OpenFileInputSubTenkaiji(_InputValueData)
                Call OpenFileInputSubEnsenji(_InputValueData)
                Call OpenFileInputSubKaisyuuji(_InputValueData)

            Catch ex As Exception
                ' A failure at any step shows the load-failure message and leaves without the
                ' final message; controls already filled keep their new values.
                MSG_FileOpenNotOK()
                Exit Sub
            Finally
                Me.ResumeLayout(False)
            End Try
        End With
        ' Reached only after a full load; the message reports whether the grid values were taken
        ' over.
        If shokiFLG = True Then
            MSG_FileOpenOK()
        Else
            MSG_OpenFileOtherLine()
        End If
    End Sub
    ''' <summary>
    ''' Called from OpenFileInput inside its Try, so an exception here, such as a saved
    ''' SelectedIndex outside a combo's item range, becomes the load-failure message.
    ''' </summary>
    Private Sub OpenFileInputSubTenkaiji(ByVal oData As Cls.ClsDataRenzoku)
        ' The RD combo is set first because the branches below read its SelectedIndex to choose
        ' the text format.
        Me.cmbTTS02_ShijiRD.SelectedIndex = oData.TTS02_ShijisenRD
        ' Slot 0 of _AryDrOpenFileTT_Line holds the Shijisen row; slots 1 and 2 receive the
        ' Huzokusen and RenketsuRope rows below.
        _AryDrOpenFileTT_Line(0) = oData.TTS02_ShijisenDr
        ' The selection is cleared before Text is assigned, so the combo shows the composed
        ' description rather than a list entry.
        If Me.cmbTTS02_Shiji.SelectedIndex <> -1 Then
            Me.cmbTTS02_Shiji.SelectedIndex = -1
        End If
        ' For RD index 0 the text is 種別, the 線種 code and 径 with [mm]. Each code digit is replaced
        ' in turn: 1 to 5 become A種, B種, C種, G種 and 特種, and 0 becomes empty, so 線種 2 with 径 10
        ' gives 種別 B種 10[mm]. Any other index uses 種別 followed directly by サイズ and [mm²].
        If Me.cmbTTS02_ShijiRD.SelectedIndex = 0 Then
            Me.cmbTTS02_Shiji.Text = _AryDrOpenFileTT_Line(0).Item("種別").ToString & " " &
                _AryDrOpenFileTT_Line(0).Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " &
                 _AryDrOpenFileTT_Line(0).Item("径").ToString & "[mm]"
        Else
            Me.cmbTTS02_Shiji.Text = _AryDrOpenFileTT_Line(0).Item("種別").ToString & "" & _AryDrOpenFileTT_Line(0).Item("サイズ").ToString & "[mm²]"

        End If
        Me.txtTTS02_ShijiDanseiKeisuu.Text = oData.TTS02_ShijisenDanseikeisuu
        Me.txtTTS02_ShijiTensionZoukaritsu.Text = oData.TTS02_ShijisenTensionZoukaritsu

        Me.cmbTTS02_HuzokuRDN.SelectedIndex = oData.TTS02_HuzokusenRDN
        _AryDrOpenFileTT_Line(1) = oData.TTS02_HuzokusenDr
        ' The Huzoku selection is cleared only when the RDN index is not 2, and text is composed
        ' only for indexes 0 and 1, so with index 2 this method leaves the combo's selection and
        ' text untouched.
        If Me.cmbTTS02_HuzokuRDN.SelectedIndex <> 2 AndAlso Me.cmbTTS02_Huzoku.SelectedIndex <> -1 Then
            Me.cmbTTS02_Huzoku.SelectedIndex = -1
            Me.cmbTTS02_Huzoku.SelectedIndex = -1
        End If
        If Me.cmbTTS02_HuzokuRDN.SelectedIndex = 0 Then
            Me.cmbTTS02_Huzoku.Text = _AryDrOpenFileTT_Line(1).Item("種別").ToString & " " &
                _AryDrOpenFileTT_Line(1).Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " &
                  _AryDrOpenFileTT_Line(1).Item("径").ToString & "[mm]"
        ElseIf Me.cmbTTS02_HuzokuRDN.SelectedIndex = 1 Then
            Me.cmbTTS02_Huzoku.Text = _AryDrOpenFileTT_Line(1).Item("種別").ToString & "" & _AryDrOpenFileTT_Line(1).Item("サイズ").ToString & "[mm²]"

        End If
        Me.txtTTS02_HuzokuIniTension.Text = oData.TTS02_HuzokusenIniTension
        Me.txtTTS02_HuzokuTensionZoukaritsu.Text = oData.TTS02_HuzokusenTensionZoukaryou

        ' The RenketsuRope combo has no RD selector here; its text always uses the 種別, 線種 and 径
        ' [mm] format.
        _AryDrOpenFileTT_Line(2) = oData.TTS02_RenketsuRopeDr
        If Me.cmbTTS02_RenketsuRope.SelectedIndex <> -1 Then
            Me.cmbTTS02_RenketsuRope.SelectedIndex = -1
        End If

        Me.cmbTTS02_RenketsuRope.Text = _AryDrOpenFileTT_Line(2).Item("種別").ToString & " " &
            _AryDrOpenFileTT_Line(2).Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " &
             _AryDrOpenFileTT_Line(2).Item("径").ToString & "[mm]"
        Me.txtTTS02_RenketsuRopeIniTension.Text = oData.TTS02_RenketsuRopeIniTension
        Me.txtTTS02_RenketsuRopeTensionZoukaritsu.Text = oData.TTS02_RenketsuRopeTensionZoukaritsu


        'S03
        Me.txtTTS03_SentanWeight.Text = oData.TTS03_SentanWeight
        Me.txtTTS03_SentanWeightOther.Text = oData.TTS03_SentanWeightOther
        Me.txtTTS03_TsuriWeight.Text = oData.TTS03_TsurikinWeight
        Me.txtTTS03_TsuriDanmenseki.Text = oData.TTS03_TsurikinDanmenseki
        Me.txtTTS03_TsuriSpace.Text = oData.TTS03_TsurikinSpace
        Me.txtTTS03_ShijikiWeight.Text = oData.TTS03_ShijikiWeight
        Me.txtTTS03_MaxShijiTenTension.Text = oData.TTS03_MaxShijiPointTension

        Me.txtTTS03_SGWind.Text = oData.TTS03_SGKentouWind
        ' TenkaiHoukou is restored as a list index after all text fields of the group.
        Me.cmbTTS03_TenkaiHoukou.SelectedIndex = oData.TTS03_TenkaiHoukou

    End Sub
    ''' <summary>
    ''' Follows the TT loader's pattern with four slots in _AryDrOpenFileEN_Line: 0 Shijisen, 1
    ''' Tsukesen, 2 RenketsuRope and 3 Hikisen.
    ''' </summary>
    Private Sub OpenFileInputSubEnsenji(ByVal oData As Cls.ClsDataRenzoku)

        Me.cmbENS02_ShijiRD.SelectedIndex = oData.ENS02_ShijisenRD
        _AryDrOpenFileEN_Line(0) = oData.ENS02_ShijisenDr
        _AryDrOpenFileEN_Line(0) = oData.ENS02_ShijisenDr
        If Me.cmbENS02_Shiji.SelectedIndex <> -1 Then
            Me.cmbENS02_Shiji.SelectedIndex = -1
        End If
        If Me.cmbENS02_ShijiRD.SelectedIndex = 0 Then
            Me.cmbENS02_Shiji.Text = _AryDrOpenFileEN_Line(0).Item("種別").ToString & " " &
                _AryDrOpenFileEN_Line(0).Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " &
                    _AryDrOpenFileEN_Line(0).Item("径").ToString & "[mm]"
        Else
            Me.cmbENS02_Shiji.Text = _AryDrOpenFileEN_Line(0).Item("種別").ToString & "" & _AryDrOpenFileEN_Line(0).Item("サイズ").ToString & "[mm²]"

        End If
        Me.txtENS02_ShijiDanseiKeisuu.Text = oData.ENS02_ShijisenDanseikeisuu
        Me.txtENS02_ShijiTensionZoukaritsu.Text = oData.ENS02_ShijisenTensionZoukaritsu

        Me.cmbENS02_TsukeRD.SelectedIndex = oData.ENS02_TsukesenRD
        _AryDrOpenFileEN_Line(1) = oData.ENS02_TsukesenDr
        ' The Tsuke selection is cleared whatever the RD index, but text is composed only for
        ' index 0 or 1.
        If Me.cmbENS02_Tsuke.SelectedIndex <> -1 Then
            Me.cmbENS02_Tsuke.SelectedIndex = -1
            Me.cmbENS02_Tsuke.SelectedIndex = -1
        End If
        If Me.cmbENS02_TsukeRD.SelectedIndex = 0 Then
            Me.cmbENS02_Tsuke.Text = _AryDrOpenFileEN_Line(1).Item("種別").ToString & " " &
                _AryDrOpenFileEN_Line(1).Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " &
                    _AryDrOpenFileEN_Line(1).Item("径").ToString & "[mm]"
        ElseIf Me.cmbENS02_TsukeRD.SelectedIndex = 1 Then
            Me.cmbENS02_Tsuke.Text = _AryDrOpenFileEN_Line(1).Item("種別").ToString & "" & _AryDrOpenFileEN_Line(1).Item("サイズ").ToString & "[mm²]"
        End If
        Me.txtENS02_TsukeIniTension.Text = oData.ENS02_TsukesenIniTension
        Me.txtENS02_TsukeTensionZoukaritsu.Text = oData.ENS02_TsukesenTensionZoukaryou

        Me.cmbENS02_RenketsuRopeRN.SelectedIndex = oData.ENS02_RenketsuRopeRN
        _AryDrOpenFileEN_Line(2) = oData.ENS02_RenketsuRopeDr
        ' For RenketsuRopeRN the selection is cleared unless index 1 is chosen, and the [mm] text
        ' is composed only for index 0, so index 1 leaves the combo as it was.
        If Me.cmbENS02_RenketsuRopeRN.SelectedIndex <> 1 AndAlso Me.cmbENS02_RenketsuRope.SelectedIndex <> -1 Then
            Me.cmbENS02_RenketsuRope.SelectedIndex = -1
        End If
        If Me.cmbENS02_RenketsuRopeRN.SelectedIndex = 0 Then
            Me.cmbENS02_RenketsuRope.Text = _AryDrOpenFileEN_Line(2).Item("種別").ToString & " " &
                _AryDrOpenFileEN_Line(2).Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " &
                    _AryDrOpenFileEN_Line(2).Item("径").ToString & "[mm]"
        End If
        ' Hikisen follows the Shijisen rule: index 0 gives the 径 [mm] text and every other index
        ' the サイズ [mm²] text.
        Me.cmbENS02_HikiRD.SelectedIndex = oData.ENS02_HikisenRD
        _AryDrOpenFileEN_Line(3) = oData.ENS02_HikisenDr
        If Me.cmbENS02_Hiki.SelectedIndex <> -1 Then
            Me.cmbENS02_Hiki.SelectedIndex = -1
        End If
        If Me.cmbENS02_HikiRD.SelectedIndex = 0 Then
            Me.cmbENS02_Hiki.Text = _AryDrOpenFileEN_Line(3).Item("種別").ToString & " " &
                _AryDrOpenFileEN_Line(3).Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " &
                    _AryDrOpenFileEN_Line(3).Item("径").ToString & "[mm]"
        Else
            Me.cmbENS02_Hiki.Text = _AryDrOpenFileEN_Line(3).Item("種別").ToString & "" & _AryDrOpenFileEN_Line(3).Item("サイズ").ToString & "[mm²]"

        End If
        'S03
        Me.txtENS03_SentanWeight.Text = oData.ENS03_SentanWeight
        Me.txtENS03_SentanWeightOther.Text = oData.ENS03_SentanWeightOther
        Me.txtENS03_TsuriWeight.Text = oData.ENS03_TsurikinWeight
        Me.txtENS03_TsuriDanmenseki.Text = oData.ENS03_TsurikinDanmenseki
        Me.txtENS03_TsuriSpace.Text = oData.ENS03_TsurikinSpace
        Me.txtENS03_ShijikiWeight.Text = oData.ENS03_ShijikiWeight
        Me.txtENS03_MaxShijiTenTension.Text = oData.ENS03_MaxShijiPointTension
        Me.txtENS03_SGWind.Text = oData.ENS03_SGKentouWind

        ' The direction combo is restored last, by index, after all text fields of the group.
        Me.cmbENS03_EnsenHoukou.SelectedIndex = oData.ENS03_EnsenHoukou
    End Sub
End Class
