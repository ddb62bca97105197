''' <summary>
''' Holds the program's shared constants and two small helpers: the data folder and .mdb file names,
''' column-name strings that must match the columns and SQL aliases used when ClsDB fills its
''' tables, unit and result-item labels, and enums for the study type and support-line type. ClsCHT
''' groups the calculation item labels. ClsContext builds a copy/select-all context menu that acts
''' on whichever control has focus on its owner form when an item is clicked.
''' </summary>
Public Class ClsCH

    ''' <summary>
    ''' The private constructor stops instances from being created, so every member is reached
    ''' through the class name.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Const TRIAL_PERIOD As Boolean = False

    ''' <summary>
    ''' The trailing "/" lets ClsDB append a file name directly, giving paths such as
    ''' "C:/PLCData/Wire.mdb".
    ''' </summary>
    Public Const PLCDATA_DIR As String = "C:/PLCData/"
    Public Const WIRE_MDBNAME As String = "Wire.mdb"
    Public Const POWERLINE_MDBNAME As String = "PowerLine.mdb"
    Public Const ENSEN_MDBNAME As String = "EnsenSekou.mdb"

    Public Const TANI_SI As String = "SI単位系 [ kN ]"
    Public Const TANI_CGS As String = "CGS単位系 [ kgf ]"

    ''' <summary>
    ''' Rows are indexed by these names, so each PL_DT_CN_* value must equal a column selected from
    ''' PowerLineData in ClsDB.GetPowerLineDt.
    ''' </summary>
    Public Const PL_DT_CN_KEY As String = "Key"
    Public Const PL_DT_CN_NO As String = "No"
    Public Const PL_DT_CN_SYUBETSU As String = "種別"
    Public Const PL_DT_CN_SIZE As String = "サイズ"
    Public Const PL_DT_CN_DANSEIKEISUU_SI As String = "弾性係数_SI"
    ''' <summary>
    ''' GetPowerLineDt multiplies this column by 1000 after loading and stores it as a whole-number
    ''' string, e.g. 0.21 becomes "210".
    ''' </summary>
    Public Const PL_DT_CN_DANSEIKEISUU_CGS As String = "弾性係数_CGS"
    ''' <summary>
    ''' GetPowerLineDt divides this column by 1,000,000 after loading, e.g. 18.9 becomes 0.0000189.
    ''' </summary>
    Public Const PL_DT_CN_SENBOUTYOUKEISUU As String = "線膨張係数"
    Public Const PL_DT_CN_GOUKEIDANMENSEKI As String = "合計断面積"
    Public Const PL_DT_CN_TYOKKEI As String = "直径"
    Public Const PL_DT_CN_JYUURYOU As String = "重量"
    Public Const PL_DT_CN_TYORYOKU_SI As String = "張力_SI"
    Public Const PL_DT_CN_TYORYOKU_CGS As String = "張力_CGS"

    ''' <summary>
    ''' This column is not in the database; GetPowerLineDt adds it and fills it with text such as
    ''' "[1]：&lt;type&gt; &lt;size&gt;[mm²]".
    ''' </summary>
    Public Const PL_DT_CN_SYUBETSU_FULL As String = "合成種別名"

    ''' <summary>
    ''' Each WIRE_DT_CN_* value must equal a column selected from WireData in ClsDB.GetWireDt.
    ''' </summary>
    Public Const WIRE_DT_CN_KEY As String = "Key"
    Public Const WIRE_DT_CN_NO As String = "No"
    Public Const WIRE_DT_CN_SYUBETSU As String = "種別"
    Public Const WIRE_DT_CN_SENSYU As String = "線種"
    Public Const WIRE_DT_CN_KEI As String = "径"
    Public Const WIRE_DT_CN_SOSENKEI As String = "上層素線径"
    Public Const WIRE_DT_CN_CALCDANMENSEKI As String = "計算断面積"
    Public Const WIRE_DT_CN_SETSUDANKAJYU_SI As String = "切断荷重_SI"
    ''' <summary>
    ''' GetWireDt multiplies this column by 1000 after loading and stores it as a whole-number
    ''' string.
    ''' </summary>
    Public Const WIRE_DT_CN_SETSUDANKAJYU_CGS As String = "切断荷重_CGS"
    Public Const WIRE_DT_CN_TANIJYUURYOU As String = "単位重量"

    ''' <summary>
    ''' This column is computed by GetWireDt rather than read from the database.
    ''' </summary>
    Public Const WIRE_DT_CN_SYUBETSU_FULL As String = "合成種別名"


    ''' <summary>
    ''' These are the column names of the Master table read by ReadMasterTable, which binds them as
    ''' the list's display and value members.
    ''' </summary>
    Public Const ENSEN_LINENAME As String = "LineName"
    Public Const ENSEN_CONTROLCODE As String = "ControlCode"

    Public Const ENSEN_KEY As String = "Key"
    ''' <summary>
    ''' The ENSEN1_* and ENSEN2_* values are the column aliases of the single query in GetEnsenDt,
    ''' so both sets describe one table and share the "No" column.
    ''' </summary>
    Public Const ENSEN1_CN_NO As String = "No"
    Public Const ENSEN1_CN_TNO As String = "鉄塔番号"
    Public Const ENSEN1_CN_L1 As String = "L1(m)"
    Public Const ENSEN1_CN_L2 As String = "L2(m)"
    Public Const ENSEN1_CN_L3 As String = "L38m)"
    Public Const ENSEN1_CN_SHITA1 As String = "θ(°)"
    Public Const ENSEN1_CN_SHITA2 As String = "θ(’)"

    Public Const ENSEN2_CN_NO As String = "No"
    Public Const ENSEN2_CN_NONO As String = "鉄塔～鉄塔"
    Public Const ENSEN2_CN_H As String = "H(m)"
    Public Const ENSEN2_CN_S As String = "S(m)"
    Public Const ENSEN2_CN_A As String = "a(m)"
    Public Const ENSEN2_CN_B As String = "b(m)"
    ''' <summary>
    ''' The c(m) and δ(m) columns are not selected from the database; GetEnsenDt adds them as empty
    ''' string columns.
    ''' </summary>
    Public Const ENSEN2_CN_C As String = "c(m)"
    Public Const ENSEN2_CN_DELTA As String = "δ(m)"


    Public Const HOSEI_SHIJITENKOUTEISA As String = "補正支持点高低差"

    Public Shared ReadOnly readOnlyColor As Color = Color.FromArgb(&HFF, &HFB, &HDF)

    ''' <summary>
    ''' Only the first four members are distinct values (0 to 3); every later member is an alias.
    ''' For example, InitialTension and RenKoukanEndEndEkidou both equal Renzoku_Tenkaiji (1), so a
    ''' comparison or Select Case cannot tell the aliases apart.
    ''' </summary>
    Public Enum KentouType
        Tandoku
        Renzoku_Tenkaiji
        Renzoku_Ensenji
        Renzoku_Kaisyuuji
        '呼出し元の名前(上の値の別名)
        TanDokuKoukan = Tandoku
        Ken_Tanmonosu = Tandoku
        InitialTension = Renzoku_Tenkaiji
        BefOrAftKousa = Renzoku_Ensenji
        Senzai = Renzoku_Kaisyuuji
        RenKoukanEndEndEkidou = Renzoku_Tenkaiji
        RenKoukanFreeEndEkidou = Renzoku_Ensenji
        RenKoukanFreeFreeEkidou = Renzoku_Kaisyuuji
    End Enum

    Public Enum ShijisenType
        WireRope
        PowerLine
    End Enum
End Class

''' <summary>
''' Holds the labels of the initial-value and sag/tension calculation items.
''' </summary>
Public Class ClsCHT
    Public Const CALCINI_TANIDANMENSEKI_WEIGHT As String = "単位断面積当たり重量(δ)"
    Public Const CALCINI_TANIDANMENSEKI_TYOURYOKU As String = "単位断面積当たり張力 (f1)"
    Public Const CALCINI_MSK_HUKAKEISUU As String = "最大荷重時負荷係数(qs)"
    Public Const CALCINI_SG_HUKAKEISUU As String = "作業状態負荷係数(qk)"
    Public Const CALCINI_SHIJISEN_HASSEIANZENRITSU As String = "支持線発生安全率(sf')"
    Public Const CALCINI_SAIKA_PLWR_SUBDIP As String = "載荷電力線(ロープ)サブディップ(ds)"
    Public Const CALCINI_W2 As String = "W2"
    Public Const CALCINI_W3 As String = "W3"
    Public Const CALCINI_W4 As String = "W4"
    Public Const CALCINI_W5 As String = "W5"
    Public Const CALCINI_W7 As String = "W7"

    Public Const CALCCHIDO_MAXHUKAJI_CHIDO As String = "最大負荷時弛度(Dmax)"
    Public Const CALCCHIDO_MAXHUKAJI_YOKOHUREKIN As String = "最大負荷時横振れ巾(Lmax)"

    Public Const CALCCHIDO_MUHUKAJI_CHIDO As String = "無負荷時弛度(d)"
    Public Const CALCCHIDO_SAGYOUJI_CHIDO As String = "作業時弛度(d')"

    Public Const CALCCHIDO_MUHUKAJI_TENSION As String = "無負荷時張力(T)"
    Public Const CALCCHIDO_SAGYOUJI_TENSION As String = "作業時張力(T')"

    Public Const CALCCHIDO_SAGYOUJI_YOKOHUREKIN As String = "作業時横振れ巾(L')"
    Public Const CALCCHIDO_CHIDO_ZOUKARYOU As String = "弛度増加量(⊿d)"
End Class

Public Class ClsContext
    Implements System.IDisposable

    ''' <summary>
    ''' Only the form is stored; the handlers read its ActiveControl when the click happens, not
    ''' when the menu is built.
    ''' </summary>
    Public Sub New(ByVal ownerForm As Form)
        _ownerForm = ownerForm
    End Sub

    Private ReadOnly _ownerForm As Form


    ''' <summary>
    ''' Each call returns a new menu whose handlers are bound to this instance and therefore to its
    ''' owner form.
    ''' </summary>
    Public Function ContextMenu1() As System.Windows.Forms.ContextMenu
        Dim cm As New System.Windows.Forms.ContextMenu
        cm.MenuItems.Add("コピー", New System.EventHandler(AddressOf Copy_Click))
        cm.MenuItems.Add("-")
        cm.MenuItems.Add("全て選択", New System.EventHandler(AddressOf AllSelect_Click))
        Return cm
    End Function

    Private Sub Copy_Click(ByVal sender As System.Object,
                           ByVal e As System.EventArgs)
        'クリックされたメニュー項目を調べて適当な操作をする
        If TypeOf (_ownerForm.ActiveControl) Is TextBox Then
            ' Copies the current selection of a focused TextBox; when the focused control is a
            ' RichTextBox, the next branch does the same for it.
            CType(_ownerForm.ActiveControl, TextBox).Copy()
        ElseIf TypeOf (_ownerForm.ActiveControl) Is Windows.Forms.RichTextBox Then
            CType(_ownerForm.ActiveControl, RichTextBox).Copy()
        ElseIf TypeOf (_ownerForm.ActiveControl) Is ComboBox Then
            If (CType(_ownerForm.ActiveControl, ComboBox).DropDownStyle = ComboBoxStyle.DropDown) Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects all text in a focused TextBox or RichTextBox, or in a ComboBox only when its style
    ''' is DropDown, because a DropDownList combo has no editable text.
    ''' </summary>
    Private Sub AllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'クリックされたメニュー項目を調べて適当な操作をする
        If TypeOf (_ownerForm.ActiveControl) Is System.Windows.Forms.TextBox Then
            CType(_ownerForm.ActiveControl, System.Windows.Forms.TextBox).SelectAll()
        ElseIf TypeOf (_ownerForm.ActiveControl) Is System.Windows.Forms.RichTextBox Then
            CType(_ownerForm.ActiveControl, System.Windows.Forms.RichTextBox).SelectAll()
        ElseIf TypeOf (_ownerForm.ActiveControl) Is ComboBox Then
            If (CType(_ownerForm.ActiveControl, ComboBox).DropDownStyle = ComboBoxStyle.DropDown) Then
                CType(_ownerForm.ActiveControl, ComboBox).SelectAll()
            End If
        End If
    End Sub

#Region " IDisposable Support "
    ''' <summary>
    ''' Set to True on the first Dispose call; later calls skip the disposing branch.
    ''' </summary>
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
