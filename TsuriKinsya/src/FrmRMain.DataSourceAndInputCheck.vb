Option Explicit On
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports Gslsn08
Imports Gslsn08.Sys.Check
Imports Gslsn08.Sys.MathSn
Imports Cls.ClsCH

Partial Public Class FrmRMain
    Inherits System.Windows.Forms.Form

#Region "メソッド"

    '=========================================================
    '   単位系の更新
    '   Arguments   : SI(True/False) 
    '   Returns     :
    '=========================================================
    Private Sub TaniSettings(ByVal siTani As Boolean)

        ' Selector index 0 means the modulus is typed by hand, so it is cleared because a typed
        ' value is not converted between units. Any other index takes the modulus from the
        ' selected rope row, which ShijisenDanseiKeisuuSI_Change writes in the unit given by
        ' rdoSi.Checked when it runs.
        If cmbTTS02_ShijiRD.SelectedIndex = 0 Then
            txtTTS02_ShijiDanseiKeisuu.Clear()
        Else
            ShijisenDanseiKeisuuSI_Change(cmbTTS02_Shiji)
        End If
        ' Tension fields are cleared rather than converted, so after a unit switch the user
        ' re-enters them in the new unit.
        txtTTS02_HuzokuIniTension.Clear()
        txtTTS02_RenketsuRopeIniTension.Clear()
        txtTTS03_MaxShijiTenTension.Clear()

        If cmbENS02_ShijiRD.SelectedIndex = 0 Then
            txtENS02_ShijiDanseiKeisuu.Clear()
        Else
            ShijisenDanseiKeisuuSI_Change(cmbENS02_Shiji)
        End If
        txtENS02_TsukeIniTension.Clear()
        txtENS03_MaxShijiTenTension.Clear()

        If cmbTKS02_ShijiRD.SelectedIndex = 0 Then
            txtTKS02_ShijiDanseiKeisuu.Clear()
        Else
            ShijisenDanseiKeisuuSI_Change(cmbTKS02_Shiji)
        End If
        txtTKS02_HuzokuIniTension.Clear()
        txtTKS02_RenketsuRopeIniTension.Clear()
        txtTKS03_MaxShijiTenTension.Clear()


        ' The SI and CGS branches set the same controls and differ only in text, so any label
        ' added to one branch must also be added to the other.
        If siTani Then
            'S01
            tspTaniTrans.Text = "CGS単位系 [ kgf ]に切替"

            rdoSi.Checked = True

            ' Tag mirrors the checked state as a Boolean, so each radio button records which
            ' system is active.
            rdoSi.Tag = True
            rdoCgs.Tag = False

            'S02
            '放出→展開
            lblTTS02_ShijiDanseiKeisuuTani.Text = "[kN/mm²]又は[GPa]"
            lblTTS02_HuzokuIniTensionTani.Text = "[kN]"
            lblTTS02_RenketsuRopeIniTensionTani.Text = "[kN]"
            lblTTS03_MaxShijiTenTensionTani.Text = "[kN]"

            'S02
            '布設→展開
            lblENS02_ShijiDanseiKeisuuTani.Text = "[kN/mm²]又は[GPa]"
            lblENS02_TsukeIniTensionTani.Text = "[kN]"
            lblENS03_MaxShijiTenTensionTani.Text = "[kN]"

            'S02
            '回収→展開
            lblTKS02_ShijiDanseiKeisuuTani.Text = "[kN/mm²]又は[GPa]"
            lblTKS02_HuzokuIniTensionTani.Text = "[kN]"
            lblTKS02_RenketsuRopeIniTensionTani.Text = "[kN]"
            lblTKS03_MaxShijiTenTensionTani.Text = "[kN]"

        Else
            'S01
            tspTaniTrans.Text = "SI単位系 [ kN ]に切替"

            rdoCgs.Checked = True

            rdoSi.Tag = False
            rdoCgs.Tag = True

            'S02
            '放出→展開
            lblTTS02_ShijiDanseiKeisuuTani.Text = "× 10³[kgf/mm²]"
            lblTTS02_HuzokuIniTensionTani.Text = "[kgf]"
            lblTTS02_RenketsuRopeIniTensionTani.Text = "[kgf]"
            lblTTS03_MaxShijiTenTensionTani.Text = "[kgf]"

            'S02
            '布設→展開
            lblENS02_ShijiDanseiKeisuuTani.Text = "× 10³[kgf/mm²]"
            lblENS02_TsukeIniTensionTani.Text = "[kgf]"
            lblENS03_MaxShijiTenTensionTani.Text = "[kgf]"

            'S02
            '回収→展開
            lblTKS02_ShijiDanseiKeisuuTani.Text = "× 10³[kgf/mm²]"
            lblTKS02_HuzokuIniTensionTani.Text = "[kgf]"
            lblTKS02_RenketsuRopeIniTensionTani.Text = "[kgf]"
            lblTKS03_MaxShijiTenTensionTani.Text = "[kgf]"

        End If

    End Sub
    '=========================================================
    '   ★S02 単位計算用コンボボックスのデータと表示メンバーの設定を行う
    '   Arguments   : 
    '   Returns     :
    '=========================================================
    Private Sub TenkaiDataSourceChange(ByVal combobox As Gslsn08.Win.Forms.ComboBox_Cust)
        '展開時

        If combobox.Equals(cmbTTS02_ShijiRD) Then
            '指示ロープ
            txtTTS02_ShijiTensionZoukaritsu.Clear()
            ' Index 0 binds the WR view and makes the modulus editable. Index 1 binds the PL view
            ' and locks the modulus, because it then comes from the selected PL row.
            Select Case cmbTTS02_ShijiRD.SelectedIndex
                Case 0

                    cmbTTS02_Shiji.DisplayMember = "合成種別名"
                    ' Slot 0 of each TT view array belongs to the Shiji combo and slot 1 to the
                    ' Huzoku combo.
                    cmbTTS02_Shiji.DataSource = _AryTT_WRDv(0)
                    txtTTS02_ShijiDanseiKeisuu.ReadOnly = False
                    txtTTS02_ShijiDanseiKeisuu.BackColor = Color.White
                    ' Clearing here stops a modulus carried over from a PL row from being left in
                    ' the box as if the user had typed it.
                    txtTTS02_ShijiDanseiKeisuu.Clear()


                Case 1

                    cmbTTS02_Shiji.DisplayMember = "合成種別名"
                    cmbTTS02_Shiji.DataSource = _AryTT_PLDv(0)
                    txtTTS02_ShijiDanseiKeisuu.ReadOnly = True
                    txtTTS02_ShijiDanseiKeisuu.BackColor = Cls.ClsCH.readOnlyColor

                    ' The combo's position is used directly as a row number in _dtPL, so the bound
                    ' PL view must list its rows in the same order as _dtPL.
                    Dim index As Integer = cmbTTS02_Shiji.SelectedIndex  'インデックス設定
                    If rdoSi.Checked Then
                        'SI単位の場合
                        txtTTS02_ShijiDanseiKeisuu.Text = _dtPL.Rows(index).Item("弾性係数_SI").ToString() '弾性係数
                    Else
                        ' CGS values are divided by 1000 to match the "× 10³[kgf/mm²]" label, so a
                        ' stored 21000 is shown as "21.00".
                        txtTTS02_ShijiDanseiKeisuu.Text = (CDbl(Convert.ToDecimal(_dtPL.Rows(index).Item("弾性係数_CGS"))) / 1000).ToString("0.00") '弾性係数
                    End If

            End Select


        ElseIf combobox.Equals(cmbTTS02_HuzokuRDN) Then
            '布設時初期張力
            txtTTS02_HuzokuIniTension.Clear()
            txtTTS02_HuzokuTensionZoukaritsu.Clear()
            ' Index 2 of this selector is a "none" option: it unbinds the combo and disables the
            ' combo and both text boxes, so their values drop out of further input.
            Select Case cmbTTS02_HuzokuRDN.SelectedIndex
                Case 0

                    cmbTTS02_Huzoku.DisplayMember = "合成種別名"
                    cmbTTS02_Huzoku.DataSource = _AryTT_WRDv(1)
                    cmbTTS02_Huzoku.Enabled = True
                    txtTTS02_HuzokuIniTension.Enabled = True
                    txtTTS02_HuzokuTensionZoukaritsu.Enabled = True

                Case 1

                    cmbTTS02_Huzoku.DisplayMember = "合成種別名"
                    cmbTTS02_Huzoku.DataSource = _AryTT_PLDv(1)
                    cmbTTS02_Huzoku.Enabled = True
                    txtTTS02_HuzokuIniTension.Enabled = True
                    txtTTS02_HuzokuTensionZoukaritsu.Enabled = True

                Case 2
                    ' DisplayMember is reset together with DataSource so the emptied combo keeps
                    ' no binding to the earlier view.
                    cmbTTS02_Huzoku.DisplayMember = Nothing
                    cmbTTS02_Huzoku.DataSource = Nothing
                    cmbTTS02_Huzoku.Enabled = False
                    txtTTS02_HuzokuIniTension.Enabled = False
                    txtTTS02_HuzokuTensionZoukaritsu.Enabled = False
            End Select
        End If


    End Sub

    '=========================================================
    '   ★S02 単位計算用コンボボックスのデータと表示メンバーの設定を行う
    '   Arguments   :コンボボックス
    '   Returns     :
    '=========================================================
    Private Sub EnsenDataSourceChange(ByVal combobox As Gslsn08.Win.Forms.ComboBox_Cust)
        '布設時

        If combobox.Equals(cmbENS02_ShijiRD) Then
            '指示ロープ
            txtENS02_ShijiTensionZoukaritsu.Clear()
            ' Same scheme as the TT Shiji selector: index 0 gives an editable WR modulus and index
            ' 1 a locked PL modulus read from _dtPL.
            Select Case cmbENS02_ShijiRD.SelectedIndex
                Case 0

                    cmbENS02_Shiji.DisplayMember = "合成種別名"
                    cmbENS02_Shiji.DataSource = _AryEN_WRDv(0)
                    txtENS02_ShijiDanseiKeisuu.ReadOnly = False
                    txtENS02_ShijiDanseiKeisuu.BackColor = Color.White
                    txtENS02_ShijiDanseiKeisuu.Clear()


                Case 1

                    cmbENS02_Shiji.DisplayMember = "合成種別名"
                    cmbENS02_Shiji.DataSource = _AryEN_PLDv(0)
                    txtENS02_ShijiDanseiKeisuu.ReadOnly = True
                    txtENS02_ShijiDanseiKeisuu.BackColor = Cls.ClsCH.readOnlyColor

                    Dim index As Integer = cmbENS02_Shiji.SelectedIndex  'インデックス設定
                    If rdoSi.Checked Then
                        'SI単位の場合
                        txtENS02_ShijiDanseiKeisuu.Text = _dtPL.Rows(index).Item("弾性係数_SI").ToString() '弾性係数
                    Else
                        ' Same conversion as the TT tab, e.g. a CGS value of 15000 shows as
                        ' "15.00".
                        txtENS02_ShijiDanseiKeisuu.Text = (CDbl(Convert.ToDecimal(_dtPL.Rows(index).Item("弾性係数_CGS"))) / 1000).ToString("0.00") '弾性係数
                    End If

            End Select

        ElseIf combobox.Equals(cmbENS02_TsukeRD) Then
            '布設時初期張力
            txtENS02_TsukeIniTension.Clear()
            txtENS02_TsukeTensionZoukaritsu.Clear()
            ' The ENS view arrays use slot 1 for Tsuke, 2 for RenketsuRope and 3 for Hiki. Tsuke
            ' has only WR and PL choices and is never disabled.
            Select Case cmbENS02_TsukeRD.SelectedIndex
                Case 0


                    cmbENS02_Tsuke.DisplayMember = "合成種別名"
                    cmbENS02_Tsuke.DataSource = _AryEN_WRDv(1)

                Case 1

                    cmbENS02_Tsuke.DisplayMember = "合成種別名"
                    cmbENS02_Tsuke.DataSource = _AryEN_PLDv(1)

            End Select

        ElseIf combobox.Equals(cmbENS02_RenketsuRopeRN) Then
            '連結ロープ
            Select Case cmbENS02_RenketsuRopeRN.SelectedIndex
                ' RenketsuRope has no PL choice. Index 1 is its "none" option and disables the
                ' combo.
                Case 0


                    cmbENS02_RenketsuRope.DisplayMember = "合成種別名"
                    cmbENS02_RenketsuRope.DataSource = _AryEN_WRDv(2)
                    cmbENS02_RenketsuRope.Enabled = True

                Case 1

                    cmbENS02_RenketsuRope.DisplayMember = Nothing
                    cmbENS02_RenketsuRope.DataSource = Nothing
                    cmbENS02_RenketsuRope.Enabled = False
            End Select

        ElseIf combobox.Equals(cmbENS02_HikiRD) Then
            '布設機ロープ
            Select Case cmbENS02_HikiRD.SelectedIndex
                ' Hiki swaps between WR and PL slot 3 and never touches a text box, since no
                ' modulus is shown for it.
                Case 0


                    cmbENS02_Hiki.DisplayMember = "合成種別名"
                    cmbENS02_Hiki.DataSource = _AryEN_WRDv(3)

                Case 1

                    cmbENS02_Hiki.DisplayMember = "合成種別名"
                    cmbENS02_Hiki.DataSource = _AryEN_PLDv(3)

            End Select
        End If

    End Sub


    '=========================================================
    '   ★S02 単位計算用コンボボックスのデータと表示メンバーの設定を行う
    '   Arguments   : コンボボックス
    '   Returns     :
    '=========================================================
    Private Sub KaisyuuDataSourceChange(ByVal combobox As Gslsn08.Win.Forms.ComboBox_Cust)
        '回収

        If combobox.Equals(cmbTKS02_ShijiRD) Then
            '指示ロープ
            txtTKS02_ShijiTensionZoukaritsu.Clear()
            ' Mirrors the TT logic against the TK view arrays and the same _dtPL table, so changes
            ' to one tab usually belong in all three.
            Select Case cmbTKS02_ShijiRD.SelectedIndex
                Case 0

                    cmbTKS02_Shiji.DisplayMember = "合成種別名"
                    cmbTKS02_Shiji.DataSource = _AryTK_WRDv(0)
                    txtTKS02_ShijiDanseiKeisuu.ReadOnly = False
                    txtTKS02_ShijiDanseiKeisuu.BackColor = Color.White
                    txtTKS02_ShijiDanseiKeisuu.Clear()


                Case 1

                    cmbTKS02_Shiji.DisplayMember = "合成種別名"
                    cmbTKS02_Shiji.DataSource = _AryTK_PLDv(0)
                    txtTKS02_ShijiDanseiKeisuu.ReadOnly = True
                    txtTKS02_ShijiDanseiKeisuu.BackColor = Cls.ClsCH.readOnlyColor

                    Dim index As Integer = cmbTKS02_Shiji.SelectedIndex  'インデックス設定
                    If rdoSi.Checked Then
                        'SI単位の場合
                        txtTKS02_ShijiDanseiKeisuu.Text = _dtPL.Rows(index).Item("弾性係数_SI").ToString() '弾性係数
                    Else
                        txtTKS02_ShijiDanseiKeisuu.Text = (CDbl(Convert.ToDecimal(_dtPL.Rows(index).Item("弾性係数_CGS"))) / 1000).ToString("0.00") '弾性係数
                    End If

            End Select


        ElseIf combobox.Equals(cmbTKS02_HuzokuRDN) Then
            '布設初時初期張力
            txtTKS02_HuzokuIniTension.Clear()
            txtTKS02_HuzokuTensionZoukaritsu.Clear()
            ' As on the TT tab, index 2 unbinds and disables the Huzoku combo and its two text
            ' boxes.
            Select Case cmbTKS02_HuzokuRDN.SelectedIndex
                Case 0

                    cmbTKS02_Huzoku.DisplayMember = "合成種別名"
                    cmbTKS02_Huzoku.DataSource = _AryTK_WRDv(1)
                    cmbTKS02_Huzoku.Enabled = True
                    txtTKS02_HuzokuIniTension.Enabled = True
                    txtTKS02_HuzokuTensionZoukaritsu.Enabled = True

                Case 1

                    cmbTKS02_Huzoku.DisplayMember = "合成種別名"
                    cmbTKS02_Huzoku.DataSource = _AryTK_PLDv(1)
                    cmbTKS02_Huzoku.Enabled = True
                    txtTKS02_HuzokuIniTension.Enabled = True
                    txtTKS02_HuzokuTensionZoukaritsu.Enabled = True

                Case 2
                    cmbTKS02_Huzoku.DisplayMember = Nothing
                    cmbTKS02_Huzoku.DataSource = Nothing
                    cmbTKS02_Huzoku.Enabled = False
                    txtTKS02_HuzokuIniTension.Enabled = False
                    txtTKS02_HuzokuTensionZoukaritsu.Enabled = False
            End Select
        End If

    End Sub


    '==============================================================
    '   S02単位変換用
    '   コンボボックスの値を変更したときの関数
    '   Arguments   :
    '   Returns     : 
    '==============================================================
    Private Sub ShijisenDanseiKeisuuSI_Change(ByVal combobox As ComboBox)

        ' The caller passes one of the three Shiji combos, and the identity checks below choose
        ' which modulus box to write.
        Dim index As Integer = combobox.SelectedIndex  'インデックス設定
        Dim kei As String = ""
        ' SelectedIndex -1 means the combo has no selection. The modulus then comes from the first
        ' row of the matching opened-file array, and only when its selector is on the PL choice
        ' (index 1).
        If index = -1 Then
            'DBに無い場合、ファイルのデータを入れる
            If combobox Is cmbTTS02_Shiji Then
                If cmbTTS02_ShijiRD.SelectedIndex = 1 Then
                    If rdoSi.Checked Then
                        'SI単位の場合
                        txtTTS02_ShijiDanseiKeisuu.Text = _AryDrOpenFileTT_Line(0).Item("弾性係数_SI").ToString() '弾性係数
                    Else
                        ' The file row's CGS value is scaled the same way as a _dtPL value, e.g.
                        ' 20000 becomes "20.00".
                        kei = (CDbl(Convert.ToDecimal(_AryDrOpenFileTT_Line(0).Item("弾性係数_CGS"))) / 1000).ToString("0.00") '弾性係数
                        txtTTS02_ShijiDanseiKeisuu.Text = kei
                    End If
                End If
            ElseIf combobox Is cmbENS02_Shiji Then
                If cmbENS02_ShijiRD.SelectedIndex = 1 Then
                    If rdoSi.Checked Then
                        'SI単位の場合
                        txtENS02_ShijiDanseiKeisuu.Text = _AryDrOpenFileEN_Line(0).Item("弾性係数_SI").ToString() '弾性係数
                    Else
                        kei = (CDbl(Convert.ToDecimal(_AryDrOpenFileEN_Line(0).Item("弾性係数_CGS"))) / 1000).ToString("0.00") '弾性係数
                        txtENS02_ShijiDanseiKeisuu.Text = kei
                    End If
                End If
            ElseIf combobox Is cmbTKS02_Shiji Then
                If cmbTKS02_ShijiRD.SelectedIndex = 1 Then
                    If rdoSi.Checked Then
                        'SI単位の場合
                        txtTKS02_ShijiDanseiKeisuu.Text = _AryDrOpenFileTK_Line(0).Item("弾性係数_SI").ToString() '弾性係数
                    Else
                        kei = (CDbl(Convert.ToDecimal(_AryDrOpenFileTK_Line(0).Item("弾性係数_CGS"))) / 1000).ToString("0.00") '弾性係数
                        txtTKS02_ShijiDanseiKeisuu.Text = kei
                    End If
                End If
            End If

        Else
            ' kei is computed for any selection, but it is written only when the selector is on
            ' PL. With the WR choice the modulus box keeps the user's own text.
            If rdoSi.Checked Then
                'SI単位の場合
                kei = _dtPL.Rows(index).Item("弾性係数_SI").ToString() '弾性係数
            Else
                kei = (CDbl(Convert.ToDecimal(_dtPL.Rows(index).Item("弾性係数_CGS"))) / 1000).ToString("0.00") '弾性係数
            End If

            ' Reference equality (Is) is used, so a combo other than the three Shiji combos leaves
            ' every box unchanged.
            If combobox Is cmbTTS02_Shiji Then
                If cmbTTS02_ShijiRD.SelectedIndex = 1 Then
                    txtTTS02_ShijiDanseiKeisuu.Text = kei
                End If
            ElseIf combobox Is cmbENS02_Shiji Then
                If cmbENS02_ShijiRD.SelectedIndex = 1 Then
                    txtENS02_ShijiDanseiKeisuu.Text = kei
                End If
            ElseIf combobox Is cmbTKS02_Shiji Then
                If cmbTKS02_ShijiRD.SelectedIndex = 1 Then
                    txtTKS02_ShijiDanseiKeisuu.Text = kei
                End If
            End If
        End If

    End Sub

    '==============================================================
    '   S01の入力データチェックを行う 
    '   Arguments   :　DataGridView, e
    '   Returns     :
    '==============================================================
    Private Sub CheckInputScopeS01(ByVal dgv As DataGridView, ByVal e As DataGridViewCellValidatingEventArgs)
        ' Validating handler for the S01 grid. An unbound grid is skipped, and flg decides at the
        ' end whether the edit is rolled back.
        If dgv.DataSource Is Nothing Then Exit Sub
        Dim flg As Boolean = False
        Dim ResultConvDecial As Decimal

        ' c(m) must lie between 0.2 and 1000.0. flg is set when CheckValueScope returns False.
        ' Read-only cells are not checked.
        If dgv.Columns("c(m)") Is dgv.Columns(e.ColumnIndex) Then
            If Not dgv.CurrentCell.ReadOnly Then
                flg = Not CheckValueScope(NumHalfConvert(e.FormattedValue.ToString), "0.2", "1000.0", False)
            End If

        ElseIf dgv.Columns("δ(m)") Is dgv.Columns(e.ColumnIndex) Then
            'δ(m)なら

            If Not dgv.CurrentCell.ReadOnly Then
                ' δ(m) depends on c(m), so typing δ into a row whose c is empty shows a message
                ' and discards the edit at once.
                If String.IsNullOrEmpty(dgv.Rows(e.RowIndex).Cells("c(m)").Value.ToString) AndAlso _
                    Not String.IsNullOrEmpty(e.FormattedValue.ToString) Then
                    PLCMessage.Share.MSG_PreconditionNoInput("c(m)")
                    dgv.CancelEdit()
                    Exit Sub
                End If

                If Not String.IsNullOrEmpty(dgv.Rows(e.RowIndex).Cells("c(m)").Value.ToString) Then

                    ' The upper limit for δ is c minus 0.1, capped at 100. For example, c = 50.0
                    ' allows δ from 0.1 to 49.9, and c = 150.0 gives 149.9, so the cap of 100.0
                    ' applies.
                    ResultConvDecial = Decimal.Subtract(Convert.ToDecimal(dgv.Rows(e.RowIndex).Cells("c(m)").Value.ToString), 0.1D)

                    If ResultConvDecial > 100 Then
                        '値が100より大きい場合は
                        flg = Not CheckValueScope(NumHalfConvert(e.FormattedValue.ToString), "0.1", "100.0", False)
                    Else
                        flg = Not CheckValueScope(NumHalfConvert(e.FormattedValue.ToString), "0.1", ResultConvDecial.ToString("0.0"), False)
                    End If

                End If
            End If
        End If

        ' CancelEdit discards the typed text and restores the cell's previous value. The
        ' validating event itself is not cancelled.
        If flg Then dgv.CancelEdit()

    End Sub

    '==============================================================
    '   S01の入力データを整形する 
    '   Arguments   :　DataGridView, e
    '   Returns     :
    '==============================================================
    Private Sub InputFormatS01(ByVal dgv As DataGridView, ByVal e As DataGridViewCellParsingEventArgs)

        ' Parsing handler for the same grid. Only editable c(m) and δ(m) cells go on, and every
        ' other column exits unchanged.
        If dgv.Columns("c(m)") Is dgv.Columns(e.ColumnIndex) Then
            If Not dgv.CurrentCell.ReadOnly Then
            Else
                Exit Sub
            End If


        ElseIf dgv.Columns("δ(m)") Is dgv.Columns(e.ColumnIndex) Then
            'δ(m)なら

            If Not dgv.CurrentCell.ReadOnly Then
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If

        ' A non-empty entry is stored as text with one decimal. Setting ParsingApplied tells the
        ' grid to keep e.Value as given.
        If Not String.IsNullOrEmpty(e.Value.ToString) Then
            ' Decimal formatting rounds to one place, e.g. "12.34" becomes "12.3".
            ' Convert.ToDecimal throws on non-numeric text.
            e.Value = Convert.ToDecimal(e.Value).ToString("0.0")
            e.ParsingApplied = True
            Dim valueDec As Decimal
            Dim cValueDec As Decimal
            ' The new value is compared with the c(m) cell, whichever column is being edited. A
            ' difference clears δ(m), so δ must be re-entered against the new limit. For example,
            ' c changing from 10.0 to 12.0 clears δ.
            If Not String.IsNullOrEmpty(dgv.Rows(e.RowIndex).Cells("c(m)").Value.ToString) Then
                valueDec = Convert.ToDecimal(e.Value)
                cValueDec = Convert.ToDecimal(dgv.Rows(e.RowIndex).Cells("c(m)").Value)
                If valueDec <> cValueDec Then
                    dgv.Rows(e.RowIndex).Cells("δ(m)").Value = ""
                End If
            End If

        Else
            ' Emptying c(m) also empties δ(m), because a δ without its c would fail the
            ' precondition checked at validation.
            If e.ColumnIndex = dgv.Columns("c(m)").Index Then
                'c(m)
                dgv.Rows(e.RowIndex).Cells("δ(m)").Value = ""
            End If

        End If


    End Sub


    ''' <summary>
    ''' S02の展開時の入力データチェックを行う
    ''' </summary>
    ''' <param name="textbox">対象テキストボックス</param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeTenkaijiS02(ByVal textbox As System.Windows.Forms.TextBox)

        ' Min, Max, Dp (decimal places) and Df (format string) are filled per text box below. A
        ' box matching no branch keeps Min = Max = "0" and Dp = 0.
        Dim Min As String = "0"
        Dim Max As String = "0"
        Dim Dp As Integer = 0
        Dim Df As String = "0"              '派生する有効小数桁数

        ' The modulus is checked only when the selector is on manual entry (index 0). With a PL
        ' selection the value is filled by code, so the method returns before any check or
        ' reformatting.
        If textbox Is txtTTS02_ShijiDanseiKeisuu Then
            '指示ロープの弾性係数
            'コンボボックスがDBの時
            If cmbTTS02_ShijiRD.SelectedIndex <> 0 Then
                Exit Sub
            Else
                ' SI range 10–300 GPa with two decimals. The CGS range of 1–30 ×10³ kgf/mm² uses
                ' three decimals.
                If rdoSi.Checked Then
                    '最小値
                    Min = "10.00"

                    '最大値
                    Max = "300.00"

                    '小数有効桁数
                    Dp = 2

                    Df = "0.00"
                Else
                    '最小値
                    Min = "1.000"

                    '最大値
                    Max = "30.000"

                    '小数有効桁数
                    Dp = 3

                    Df = "0.000"
                End If
            End If

        ElseIf textbox Is txtTTS02_ShijiTensionZoukaritsu Then
            '指示ロープの張力増加率
            '最小値
            Min = "0.000"

            '最大値
            Max = "1.000"

            '小数有効桁数
            Dp = 3

            Df = "0.000"

        ElseIf textbox Is txtTTS02_HuzokuIniTension Then
            '布設機ロープ初期張力
            If rdoSi.Checked Then
                '最小値
                Min = "0.01"

                '最大値
                Max = "10.00"

                '小数有効桁数
                Dp = 2

                Df = "0.00"
            Else
                '最小値
                Min = "1"

                '最大値
                Max = "1000"

                '小数有効桁数
                Dp = 0

                Df = "0"
            End If

        ElseIf textbox Is txtTTS02_HuzokuTensionZoukaritsu Then
            '布設機ロープ張力増加率
            '最小値
            Min = "0.000"

            '最大値
            Max = "1.000"

            '小数有効桁数
            Dp = 3

            Df = "0.000"

        ElseIf textbox Is txtTTS02_RenketsuRopeIniTension Then
            '連結ロープ
            '布設機ロープ初期張力
            If rdoSi.Checked Then
                '最小値
                Min = "0.01"

                '最大値
                Max = "10.00"

                '小数有効桁数
                Dp = 2

                Df = "0.00"
            Else
                '最小値
                Min = "1"

                '最大値
                Max = "1000"

                '小数有効桁数
                Dp = 0

                Df = "0"
            End If

        ElseIf textbox Is txtTTS02_RenketsuRopeTensionZoukaritsu Then
            '連結ロープ
            '布設機ロープ張力増加率
            '最小値
            Min = "0.000"

            '最大値
            Max = "1.000"

            '小数有効桁数
            Dp = 3

            Df = "0.000"

        End If


        ' The Boolean result of CheckValueScope is not used here. Only the text left in the box
        ' afterward decides whether the reformatting below runs.
        CheckValueScope(textbox, Min, Max, False, True)

        If textbox.Text <> "" Then
            ' Decimal.Parse throws on non-numeric text, so this step needs the box to hold a
            ' number or be empty by now. The value goes through MyRoundDown with Dp places and is
            ' then formatted with Df, e.g. Dp = 2 with "0.00".
            textbox.Text = MyRoundDown(Decimal.Parse(textbox.Text), Dp, False, "").ToString(Df)
        End If
    End Sub


    ''' <summary>
    ''' S03の展開時の入力データチェックを行う
    ''' </summary>
    ''' <param name="textbox">対象テキストボックス</param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeTenkaijiS03(ByVal textbox As System.Windows.Forms.TextBox)

        Dim Min As String = "0"
        Dim Max As String = "0"
        Dim Dp As Integer = 0
        Dim Df As String = "0"              '派生する有効小数桁数


        ' Most S03 fields are unit-independent and use one range. Only the maximum Shiji point
        ' tension branches on rdoSi.Checked.
        If textbox Is txtTTS03_SentanWeight Then
            '先端おもり個数-------------------------------------------------------

            '最小値
            Min = "0"

            '最大値
            Max = "99"

            '小数有効桁数
            Dp = 0

            ' Both weight-count boxes accept whole numbers from 0 to 99, so Dp = 0 drops any
            ' fraction.
            Df = "0"

        ElseIf textbox Is txtTTS03_SentanWeightOther Then
            '-----------------------------------------------------------------------

            '最小値
            Min = "0"

            '最大値
            Max = "99"

            '小数有効桁数
            Dp = 0

            Df = "0"

        ElseIf textbox Is txtTTS03_TsuriWeight Then
            '吊り重量-------------------------------------------------------------

            '最小値
            Min = "1.00"

            '最大値
            Max = "10.00"

            '小数有効桁数
            Dp = 2

            Df = "0.00"
            '-----------------------------------------------------------------------

        ElseIf textbox Is txtTTS03_TsuriDanmenseki Then
            '吊り断面積-----------------------------------------------------------

            '最小値
            Min = "0.00"

            '最大値
            Max = "4.00"

            '小数有効桁数
            Dp = 2

            ' The cross-section range starts at 0.00, so zero is allowed here, unlike the weight
            ' and spacing fields, which start at 1.
            Df = "0.00"
            '-----------------------------------------------------------------------

        ElseIf textbox Is txtTTS03_TsuriSpace Then
            '吊間隔---------------------------------------------------------------

            '最小値
            Min = "1"

            '最大値
            Max = "50"

            '小数有効桁数
            Dp = 0

            Df = "0"
            '-----------------------------------------------------------------------

        ElseIf textbox Is txtTTS03_ShijikiWeight Then
            '指示機重量-----------------------------------------------------------

            '最小値
            Min = "1.00"

            '最大値
            Max = "100.00"

            '小数有効桁数
            Dp = 2

            Df = "0.00"
            '-----------------------------------------------------------------------

        ElseIf textbox Is txtTTS03_MaxShijiTenTension Then
            '最大使用指示点張力---------------------------------------------------

            If rdoSi.Checked Then

                '最小値
                Min = "1.00"

                '最大値
                Max = "150.00"

                '小数有効桁数
                Dp = 2

                ' SI allows 1.00–150.00 kN with two decimals. The CGS branch allows whole kgf from
                ' 100 to 15000.
                Df = "0.00"
            Else
                '最小値
                Min = "100"

                '最大値
                Max = "15000"

                '小数有効桁数
                Dp = 0

                Df = "0"
            End If
            '-----------------------------------------------------------------------

        ElseIf textbox Is txtTTS03_SGWind Then
            '設計用基本風速単位---------------------------------------------------

            '最小値
            Min = "0"

            '最大値
            Max = "40"

            '小数有効桁数
            Dp = 0

            Df = "0"

            '-----------------------------------------------------------------------

        End If


        ' Same sequence as the S02 check: range check first, then reformatting of any remaining
        ' non-empty text to Dp places.
        CheckValueScope(textbox, Min, Max, False, True)

        If textbox.Text <> "" Then
            textbox.Text = MyRoundDown(Decimal.Parse(textbox.Text), Dp, False, "").ToString(Df)
        End If
    End Sub

    ''' <summary>
    ''' S02の布設時の入力データチェックを行う
    ''' </summary>
    ''' <param name="textbox">対象テキストボックス</param>
    ''' <remarks></remarks>
    Private Sub CheckInputScopeEnsenjiS02(ByVal textbox As System.Windows.Forms.TextBox)

        Dim Min As String = "0"
        Dim Max As String = "0"
        Dim Dp As Integer = 0
        Dim Df As String = "0"              '派生する有効小数桁数

        ' ENS counterpart of the TT S02 check, with the same limits. Only Shiji and Tsuke fields
        ' appear, so other ENS boxes fall through with zero limits.
        If textbox Is txtENS02_ShijiDanseiKeisuu Then
            '指示ロープの弾性係数
            'コンボボックスがDBの時
            If cmbENS02_ShijiRD.SelectedIndex <> 0 Then
                ' A PL-sourced modulus is skipped, as on the TT tab, because code fills it from
                ' the table.
                Exit Sub
            Else
                If rdoSi.Checked Then
                    '最小値
                    Min = "10.00"

                    '最大値
                    Max = "300.00"

                    '小数有効桁数
                    Dp = 2

                    Df = "0.00"
                Else
                    '最小値
                    Min = "1.000"

                    '最大値
                    Max = "30.000"

                    '小数有効桁数
                    Dp = 3

                    Df = "0.000"
                End If
            End If

        ElseIf textbox Is txtENS02_ShijiTensionZoukaritsu Then
            '指示ロープの張力増加率
            '最小値
            Min = "0.000"

            '最大値
            Max = "1.000"

            '小数有効桁数
            Dp = 3

            Df = "0.000"

        ElseIf textbox Is txtENS02_TsukeIniTension Then
            '布設機ロープ初期張力
            If rdoSi.Checked Then
                '最小値
                Min = "0.01"

                '最大値
                Max = "10.00"

                '小数有効桁数
                Dp = 2

                Df = "0.00"
            Else
                '最小値
                Min = "1"

                '最大値
                Max = "1000"

                '小数有効桁数
                Dp = 0

                Df = "0"
            End If

        ElseIf textbox Is txtENS02_TsukeTensionZoukaritsu Then
            '布設機ロープ張力増加率
            '最小値
            Min = "0.000"

            '最大値
            Max = "1.000"

            '小数有効桁数
            Dp = 3

            Df = "0.000"

        End If


        ' As in the other checks, the return value of CheckValueScope is ignored, and the
        ' non-empty test below guards the Decimal.Parse call.
        CheckValueScope(textbox, Min, Max, False, True)


        If textbox.Text <> "" Then
            ' For example, with the CGS Tsuke tension (Dp = 0, Df = "0") the value is passed to
            ' MyRoundDown with zero places and shown with no decimal point.
            textbox.Text = MyRoundDown(Decimal.Parse(textbox.Text), Dp, False, "").ToString(Df)
        End If

    End Sub

#End Region

#Region "イベント"

#End Region

End Class
