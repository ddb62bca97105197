''' <summary>
''' データを持った部品をシリアライズして保存できる連続画面検討データクラス
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class ClsDataRenzoku
    Implements IDisposable
    ' 現在の検討状況
    Private _ControlCode As String '保存すべき状態コード
    ''' <summary>
    ''' Every field here, including the DataTable references, is written out when the object is
    ''' serialized, because the class carries the Serializable attribute. Renaming a field or
    ''' changing its type changes that serialized layout, so data saved under the old layout may no
    ''' longer load.
    ''' </summary>
    Private _LineName As String
    'true:単導体 false:複導体(三導体)
    'この変数は処理には使っていない
    Private _KentouTani As Boolean
    ' 選択しているデータ
    '重く処理を行っていない場合は検討状況コントロールコードは上流作業の検討であり、下記2つのグループのプロパティが代入されている
#Region "選択した上流作業時における現在(Currentテーブル関連)のプロパティー"
    ''' <summary>
    ''' The setter has no range check, and the value stays 0 on a newly created object until
    ''' S01_EnsenShiyouArm is assigned.
    ''' </summary>
    Private _S01_EnsenShiyouArm As Integer '延線使用車
    ''' <summary>
    ''' Stored exactly as assigned through S01_ShijitenKouteisa; nothing here relates it to the
    ''' other S01 values or keeps it within any range.
    ''' </summary>
    Private _S01_ShijitenKouteisa As Integer '指示点工程差
    ''' <summary>
    ''' The setter keeps the caller's DataTable reference rather than a copy. Rows the caller adds
    ''' or removes afterwards are seen here too, and that same table object is what gets serialized.
    ''' </summary>
    Private _S01_dtJyuudanDataCD As DataTable '集計データ(_dtRyuidou)のJyuudanDataCDフィールドを"選択された検索された搬送計画"ごとに抜粋
    ' 新規作成や、簡易検討などの流動管理が必要ない部分は-1
    Private _J01_Jyoutai As Integer '状態('値  状態 0   発注 1   進捗 2   保留 3   着工 4   完成)
#End Region

#Region "選択した牽引索設定(手延工程)のプロパティー"
    ''' <summary>
    ''' Read and written only through TTS02_ShijisenRD. The class never uses it in its own logic, so
    ''' it is not tied to the row count or contents of _TTS02_ShijisenDt.
    ''' </summary>
    Private _TTS02_ShijisenRD As Integer
    '連結子回転数
    '指示線設定時に得られたデータを代入する為外部からの代入のみ(set)
    '代入を行うフォーム(ヘルプから開くことも含む)は単線、二重回し、(ヘルプ)線種
    Private _TTS02_ShijisenDt As DataTable
    '__PowerLineTable._phaseSingle.Rows(0)
    Public ReadOnly Property TTS02_ShijisenDr() As DataRow
        Get
            ' Returns the live first row of the table set through TTS02_ShijisenDt, so edits made
            ' to this row change the stored table. The table must be assigned and hold at least
            ' one row: Nothing gives a NullReferenceException and an empty table makes Rows(0)
            ' throw. Unlike TTS02_HuzokusenDr, there is no Nothing check here.
            Return _TTS02_ShijisenDt.Rows(0)
        End Get
    End Property
    '_phaseSingle.Rows(0).Item("DanseiC")⇒ShijisenDanseikeisuu
    Private _TTS02_ShijisenDanseikeisuu As String '指示線の弾性係数の保持用
    '_phaseSingle.Rows(0).Item("ZoukaritsuC")⇒ShijisenTensionZoukaritsu
    Private _TTS02_ShijisenTensionZoukaritsu As String '指示線の張力増加率の保持用

    '
    '選択した牽引索設定(手延工程)の指示線(次工程引込み線)に構成する附属線及び連結索(次工程連結ローブ)のプロパティー
    '
    Private _TTS02_HuzokusenRDN As Integer
    '附属線RDN

    Private _TTS02_HuzokusenDt As DataTable
    '_HuzokusenTable
    Public ReadOnly Property TTS02_HuzokusenDr() As DataRow
        Get
            ' When TTS02_HuzokusenDt was never set, or was set to Nothing, the property yields
            ' Nothing instead of throwing, so callers can test the result.
            If _TTS02_HuzokusenDt Is Nothing Then
                Return Nothing
            Else
                ' Only the first row is exposed, and an assigned table with zero rows still throws
                ' because the guard checks for Nothing, not for an empty Rows collection. For
                ' example, with a 3-row table this returns index 0, and rows 1 and 2 cannot be
                ' reached through this class.
                Return _TTS02_HuzokusenDt.Rows(0)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Kept as text rather than a number, so parsing is left to whoever reads it. It is Nothing
    ''' until TTS02_HuzokusenIniTension is assigned.
    ''' </summary>
    Private _TTS02_HuzokusenIniTension As String '_HuzokusenTable(初期張力(kN.))(1行)の保持用
    ''' <summary>
    ''' Set separately from _TTS02_HuzokusenDt. Nothing here copies the value out of that table or
    ''' updates it when the table changes, so the two can differ.
    ''' </summary>
    Private _TTS02_HuzokusenTensionZoukaryou As String '_HuzokusenTable(張力増加量)(1行目)の保持用

    ''' <summary>
    ''' Held only so TTS02_RenketsuRopeDr can return its first row; the WriteOnly setter gives no
    ''' way to read the table itself back.
    ''' </summary>
    Private _TTS02_RenketsuRopeDt As DataTable
    '_RenketsuRopeTableは1行名を1
    Public ReadOnly Property TTS02_RenketsuRopeDr() As DataRow
        Get
            ' Same precondition as TTS02_ShijisenDr: with no Nothing check, the table must be
            ' assigned and non-empty before this is read.
            Return _TTS02_RenketsuRopeDt.Rows(0)
        End Get
    End Property
    ''' <summary>
    ''' Like the other tension strings, this is assigned independently of _TTS02_RenketsuRopeDt and
    ''' is never derived from it by this class.
    ''' </summary>
    Private _TTS02_RenketsuRopeIniTension As String '_RenketsuRopeTable(初期張力(kN.))の保持用
    Private _TTS02_RenketsuRopeTensionZoukaritsu As String '_RenketsuRopeTable(張力増加率)の保持用

#End Region

#Region "選択した牽引索設定(延線工程)ページのプロパティー"
    ''' <summary>
    ''' Stays 0 until ENS02_ShijisenRD is assigned. The class keeps it apart from _ENS02_ShijisenDt
    ''' and never checks one against the other.
    ''' </summary>
    Private _ENS02_ShijisenRD As Integer
    '連結子回転数 TablePageSelectで設定される
    '指示線設定時に得られたデータを代入する為外部からの代入のみ(set)

    Private _ENS02_ShijisenDt As DataTable
    Public ReadOnly Property ENS02_ShijisenDr() As DataRow
        Get
            ' Throws when _ENS02_ShijisenDt is Nothing or has no rows, since there is no guard;
            ' callers must assign ENS02_ShijisenDt first.
            Return _ENS02_ShijisenDt.Rows(0)
        End Get
    End Property
    ''' <summary>
    ''' Both ENS02 Shijisen strings are stored as given and are never read out of ENS02_ShijisenDr
    ''' by this class. Keeping them in step with the table is left to the code that sets them.
    ''' </summary>
    Private _ENS02_ShijisenDanseikeisuu As String '指示線の弾性係数の保持用
    Private _ENS02_ShijisenTensionZoukaritsu As String '指示線の張力増加率の保持用

    '
    '選択した牽引索設定(延線工程)の架線と防振線に構成する附属線及び連結索(延線工程連結ローブ)のプロパティー
    '

    Private _ENS02_TsukesenRD As Integer
    '附属線RDN
    Private _ENS02_TsukesenDt As DataTable
    '_TsukesenTable(ENS02_Begin)
    Public ReadOnly Property ENS02_TsukesenDr() As DataRow
        Get
            ' Returns row 0 of the table from ENS02_TsukesenDt with no Nothing check. Reading it
            ' before that setter runs, or after an empty table is assigned, throws.
            Return _ENS02_TsukesenDt.Rows(0)
        End Get
    End Property
    ''' <summary>
    ''' The class does not fill this from ENS02_TsukesenDr, so it holds Nothing until
    ''' ENS02_TsukesenIniTension is assigned.
    ''' </summary>
    Private _ENS02_TsukesenIniTension As String '_TsukesenTableは(初期張力(kN.))(1行)の保持用
    Private _ENS02_TsukesenTensionZoukaryou As String '_TsukesenTable(張力増加量)(1行目)の保持用

    ''' <summary>
    ''' A row count recorded separately from _ENS02_RenketsuRopeDt, and nothing here updates it when
    ''' a table is assigned. It can therefore disagree with _ENS02_RenketsuRopeDt.Rows.Count.
    ''' ENS02_RenketsuRopeDr ignores it and always returns row 0.
    ''' </summary>
    Private _ENS02_RenketsuRopeRN As Integer
    '連結ロープの行数
    Private _ENS02_RenketsuRopeDt As DataTable
    '_RenketsuRopeTable(ENS02)
    Public ReadOnly Property ENS02_RenketsuRopeDr() As DataRow
        Get
            ' Returns Nothing instead of throwing when no table has been assigned, so callers can
            ' test the result. An assigned but empty table still throws at Rows(0).
            If _ENS02_RenketsuRopeDt Is Nothing Then
                Return Nothing
            Else
                Return _ENS02_RenketsuRopeDt.Rows(0)
            End If
        End Get
    End Property
    Private _ENS02_RenketsuRopeIniTension As String '_RenketsuRopeTable(ENS02_Begin)の初期張力(kN.)の保持用
    Private _ENS02_RenketsuRopeTensionZoukaritsu As String '_RenketsuRopeTable(ENS02_Begin)の張力増加率の保持用


    '
    '選択した牽引索設定(延線工程)の引込み線及び防振線に構成する附属線のプロパティー
    '
    Private _ENS02_HikisenRD As Integer
    '附属線RDN
    Private _ENS02_HikisenDt As DataTable
    '_HikisenTable(1行)
    Public ReadOnly Property ENS02_HikisenDr() As DataRow
        Get
            ' Unlike ENS02_RenketsuRopeDr there is no Nothing guard, so ENS02_HikisenDt must be
            ' given a table with at least one row before this is read.
            Return _ENS02_HikisenDt.Rows(0)
        End Get
    End Property
    '
    '選択した牽引索設定(作業終了時:延線工程)の指示線(次工程引込み線)に構成する附属線及び連結ロープ
    '
    '連結ロープのプロパティー

    Private _TKS02_ShijisenRD As Integer
    '連結子回転数
    Private _TKS02_ShijisenDt As DataTable
    '_ShijisenTable(TKS02)(1行)
    Public ReadOnly Property TKS02_ShijisenDr() As DataRow
        Get
            ' Same first-row rule as the other unguarded row properties: assign TKS02_ShijisenDt
            ' with at least one row before reading, or Rows(0) throws.
            Return _TKS02_ShijisenDt.Rows(0)
        End Get
    End Property
    ''' <summary>
    ''' Stored separately from the TKS02_ShijisenDt table; the class never reads these two strings
    ''' from it.
    ''' </summary>
    Private _TKS02_ShijisenDanseikeisuu As String '_ShijisenTable(TKS02)の弾性係数の保持用
    Private _TKS02_ShijisenTensionZoukaritsu As String '_ShijisenTable(TKS02)の張力増加率の保持用

    '
    '選択した牽引索設定(手延工程)の指示線(次工程引込み線)に構成する附属線及び連結索(次工程連結ローブ)のプロパティー
    '

    Private _TKS02_HuzokusenRDN As Integer
    '附属線RDN

    Private _TKS02_HuzokusenDt As DataTable
    '_HuzokusenTable
    Public ReadOnly Property TKS02_HuzokusenDr() As DataRow
        Get
            ' Mirrors TTS02_HuzokusenDr: returns Nothing when TKS02_HuzokusenDt was never assigned
            ' or was set to Nothing.
            If _TKS02_HuzokusenDt Is Nothing Then
                Return Nothing
            Else
                Return _TKS02_HuzokusenDt.Rows(0)
            End If
        End Get
    End Property
    Private _TKS02_HuzokusenIniTension As String '_HuzokusenTable(初期張力(kN.))(1行)の保持用
    Private _TKS02_HuzokusenTensionZoukaryou As String '_HuzokusenTable(張力増加量)(1行目)の保持用

    ''' <summary>
    ''' Reachable only through TKS02_RenketsuRopeDr, which returns its first row.
    ''' </summary>
    Private _TKS02_RenketsuRopeDt As DataTable
    '_RenketsuRopeTableは1行名を1
    Public ReadOnly Property TKS02_RenketsuRopeDr() As DataRow
        Get
            ' Unlike TKS02_HuzokusenDr there is no Nothing check. Reading this before
            ' TKS02_RenketsuRopeDt is assigned a non-empty table throws.
            Return _TKS02_RenketsuRopeDt.Rows(0)
        End Get
    End Property
    Private _TKS02_RenketsuRopeIniTension As String '_RenketsuRopeTable(初期張力(kN.))の保持用
    Private _TKS02_RenketsuRopeTensionZoukaritsu As String '_RenketsuRopeTable(張力増加率)の保持用

#End Region

#Region "検討した作業終了時のデータを持つプロパティー"
    ''' <summary>
    ''' The TTS03, ENS03 and TKS03 groups hold the same kinds of values side by side, mostly as
    ''' Strings. Each field is read and written only through its own property, and none is computed
    ''' from another. Filling one group therefore leaves the other two untouched.
    ''' </summary>
    Private _TTS03_SentanWeight As String '先端重量
    Private _TTS03_SentanWeightOther As String  '先端附加重量
    Private _TTS03_TsurikinWeight As String '吊金具の重量
    Private _TTS03_TsurikinDanmenseki As String '吊金具の断面積
    Private _TTS03_TsurikinSpace As String '吊金具間隔
    Private _TTS03_ShijikiWeight As String '指示物重量
    Private _TTS03_MaxShijiPointTension As String '最大指示点張力
    Private _TTS03_SGKentouWind As String '横転困難風速
    ''' <summary>
    ''' An Integer, so it starts at 0 on a new object, unlike the String fields above, which start
    ''' as Nothing.
    ''' </summary>
    Private _TTS03_TenkaiHoukou As Integer '展開方向
    '
    '1つに結合した_先端重量と_先端附加重量する
    '
    Private _ENS03_SentanWeight As String '先端重量
    Private _ENS03_SentanWeightOther As String  '先端附加重量
    Private _ENS03_TsurikinWeight As String '吊金具の重量
    Private _ENS03_TsurikinDanmenseki As String '吊金具の断面積
    Private _ENS03_TsurikinSpace As String '吊金具間隔
    Private _ENS03_ShijikiWeight As String '指示物重量
    Private _ENS03_MaxShijiPointTension As String '最大指示点張力
    Private _ENS03_SGKentouWind As String '横転困難風速
    ''' <summary>
    ''' Like _TTS03_TenkaiHoukou, an Integer that reads 0 until ENS03_EnsenHoukou is assigned.
    ''' </summary>
    Private _ENS03_EnsenHoukou As Integer '延線方向

    '
    '1つに結合した_先端重量と_先端附加重量する
    '
    Private _TKS03_SyuutanWeight As String '先端重量
    ''' <summary>
    ''' TKS03 uses Syuutan in these two names where the TTS03 and ENS03 groups use Sentan, so code
    ''' that copies values between the groups cannot match them by identical suffix.
    ''' </summary>
    Private _TKS03_SyuutanWeightOther As String  '先端附加重量
    Private _TKS03_TsurikinWeight As String '吊金具の重量
    Private _TKS03_TsurikinDanmenseki As String '吊金具の断面積
    Private _TKS03_TsurikinSpace As String '吊金具間隔
    Private _TKS03_ShijikiWeight As String '指示物重量
    Private _TKS03_MaxShijiPointTension As String '最大指示点張力
    Private _TKS03_SGKentouWind As String '横転困難風速
    ''' <summary>
    ''' Same as the other direction fields: an Integer, 0 until TKS03_KaisyuuHoukou is set, with no
    ''' range check.
    ''' </summary>
    Private _TKS03_KaisyuuHoukou As Integer '回収方向

#End Region

    '
    ' 操作選択情報
    ' 
    ' 現在の検討状態を制御するコードを取得します。
    ' 
    Public Property ControlCode() As String
        Get
            Return _ControlCode
        End Get
        Set(ByVal Value As String)
            ' Stored as given with no validation; an empty string or Nothing is accepted and kept.
            _ControlCode = Value
        End Set
    End Property

    '
    ' load時に、labelに設定する
    ' 
    Public Property LineName() As String
        Get
            Return _LineName
        End Get
        Set(ByVal Value As String)
            _LineName = Value
        End Set
    End Property
    '
    ' 検討単位を取得・設定します。
    ' 
    Public Property KentouTani() As Boolean
        Get
            Return _KentouTani
        End Get
        Set(ByVal Value As Boolean)
            _KentouTani = Value
        End Set
    End Property

    '
    ' 延線使用車
    ' 
    Public Property S01_EnsenShiyouArm() As Integer
        Get
            Return _S01_EnsenShiyouArm
        End Get
        Set(ByVal Value As Integer)
            _S01_EnsenShiyouArm = Value
        End Set
    End Property
    '
    ' 指示点工程差
    ' 
    Public Property S01_ShijitenKouteisa() As Integer
        Get
            Return _S01_ShijitenKouteisa
        End Get
        Set(ByVal Value As Integer)
            _S01_ShijitenKouteisa = Value
        End Set
    End Property
    '
    ' 集計データ(_dtRyuidou)のJyuudanDataCDフィールドを"選択された検索された搬送計画"ごとに抜粋
    ' 
    Public Property S01_dtJyuudanDataCD() As DataTable
        Get
            Return _S01_dtJyuudanDataCD
        End Get
        Set(ByVal Value As DataTable)
            ' Assigning Nothing clears the reference. The class itself does not dispose or clear
            ' the previous table.
            _S01_dtJyuudanDataCD = Value
        End Set
    End Property

    '
    ' 状態
    ' (0 = 発注, 1 = 進捗, 2 = 保留, 3 = 着工, 4 = 完成)
    Public Property J01_jyoutai() As Integer
        Get
            Return _J01_Jyoutai
        End Get
        Set(ByVal Value As Integer)
            ' The setter accepts any Integer; nothing here limits it to the state codes listed
            ' above or to -1.
            _J01_Jyoutai = Value
        End Set
    End Property

    '
    ' 連結子回転数
    ' 
    Public Property TTS02_ShijisenRD() As Integer
        Get
            Return _TTS02_ShijisenRD
        End Get
        Set(ByVal Value As Integer)
            _TTS02_ShijisenRD = Value
        End Set
    End Property
    '
    ' _ShijisenTableの全情報
    ' 
    Public WriteOnly Property TTS02_ShijisenDt() As DataTable
        Set(ByVal Value As DataTable)
            ' The table cannot be read back, only its first row through TTS02_ShijisenDr.
            ' Assigning Nothing makes that property throw.
            _TTS02_ShijisenDt = Value
        End Set
    End Property

    '
    ' _phaseSingle.Rows(0).Item("DanseiC")⇒ShijisenDanseikeisuu
    ' 
    Public Property TTS02_ShijisenDanseikeisuu() As String
        Get
            Return _TTS02_ShijisenDanseikeisuu
        End Get
        Set(ByVal Value As String)
            _TTS02_ShijisenDanseikeisuu = Value
        End Set
    End Property
    '
    ' _phaseSingle.Rows(0).Item("ZoukaritsuC")⇒ShijisenTensionZoukaritsu
    ' 
    Public Property TTS02_ShijisenTensionZoukaritsu() As String
        Get
            Return _TTS02_ShijisenTensionZoukaritsu
        End Get
        Set(ByVal Value As String)
            _TTS02_ShijisenTensionZoukaritsu = Value
        End Set
    End Property

    ''' <summary>
    ''' Held independently of _TTS02_HuzokusenDt; TTS02_HuzokusenDr always uses row 0 and never
    ''' consults this number.
    ''' </summary>
    Public Property TTS02_HuzokusenRDN() As Integer
        Get
            Return _TTS02_HuzokusenRDN
        End Get
        Set(ByVal Value As Integer)
            _TTS02_HuzokusenRDN = Value
        End Set
    End Property
    Public WriteOnly Property TTS02_HuzokusenDt() As DataTable
        Set(ByVal Value As DataTable)
            ' Assigning Nothing here is allowed and makes TTS02_HuzokusenDr return Nothing.
            _TTS02_HuzokusenDt = Value
        End Set
    End Property
    '
    '_HuzokusenTable(初期張力(kN.))の保持用「項目」という項目について(1行)の保持用
    '
    Public Property TTS02_HuzokusenIniTension() As String
        Get
            Return _TTS02_HuzokusenIniTension
        End Get
        Set(ByVal Value As String)
            _TTS02_HuzokusenIniTension = Value
        End Set
    End Property
    '
    '_HuzokusenTable(張力増加量)の保持用「項目」という項目について(1行目)の保持用
    '
    Public Property TTS02_HuzokusenTensionZoukaryou() As String
        Get
            Return _TTS02_HuzokusenTensionZoukaryou
        End Get
        Set(ByVal Value As String)
            _TTS02_HuzokusenTensionZoukaryou = Value
        End Set
    End Property
    '
    '上流作業の連結ロープデータを持つプロパティー
    '_RenketsuRopeTable
    '
    '個々のデータの代入を行うForm及びSubForm
    '「牽引索設定(手延工程)画面」
    '
    Public WriteOnly Property TTS02_RenketsuRopeDt() As DataTable
        Set(ByVal Value As DataTable)
            ' The new reference replaces any table set before; the earlier one is simply dropped,
            ' not disposed.
            _TTS02_RenketsuRopeDt = Value
        End Set
    End Property
    Public Property TTS02_RenketsuRopeIniTension() As String
        Get
            Return _TTS02_RenketsuRopeIniTension
        End Get
        Set(ByVal Value As String)
            _TTS02_RenketsuRopeIniTension = Value
        End Set
    End Property
    Public Property TTS02_RenketsuRopeTensionZoukaritsu() As String
        Get
            Return _TTS02_RenketsuRopeTensionZoukaritsu
        End Get
        Set(ByVal Value As String)
            _TTS02_RenketsuRopeTensionZoukaritsu = Value
        End Set
    End Property
    '「単線(ヘルプ)画面」
    '
    ' 連結子回転数
    ' 
    Public Property ENS02_ShijisenRD() As Integer
        '連結子回転数
        Get
            Return _ENS02_ShijisenRD
        End Get
        Set(ByVal Value As Integer)
            _ENS02_ShijisenRD = Value
        End Set
    End Property
    '
    ' _ShijisenTableの全情報
    ' 
    Public WriteOnly Property ENS02_ShijisenDt() As DataTable
        Set(ByVal Value As DataTable)
            ' After this, ENS02_ShijisenDr reads row 0 of this same table object.
            _ENS02_ShijisenDt = Value
        End Set
    End Property

    '
    ' _phaseSingle.Rows(0).Item("DanseiC")⇒ShijisenDanseikeisuu
    ' 
    Public Property ENS02_ShijisenDanseikeisuu() As String
        Get
            Return _ENS02_ShijisenDanseikeisuu
        End Get
        Set(ByVal Value As String)
            _ENS02_ShijisenDanseikeisuu = Value
        End Set
    End Property
    '
    ' _phaseSingle.Rows(0).Item("ZoukaritsuC")⇒ShijisenTensionZoukaritsu
    ' 
    Public Property ENS02_ShijisenTensionZoukaritsu() As String
        Get
            Return _ENS02_ShijisenTensionZoukaritsu
        End Get
        Set(ByVal Value As String)
            _ENS02_ShijisenTensionZoukaritsu = Value
        End Set
    End Property

    '
    '単線(ヘルプ)から選択する部品項目群
    '
    Public Property ENS02_TsukesenRD() As Integer
        Get
            Return _ENS02_TsukesenRD
        End Get
        Set(ByVal Value As Integer)
            _ENS02_TsukesenRD = Value
        End Set
    End Property
    Public WriteOnly Property ENS02_TsukesenDt() As DataTable
        Set(ByVal Value As DataTable)
            ' ENS02_TsukesenDr has no Nothing guard, so leaving this unset or assigning Nothing
            ' makes that property throw.
            _ENS02_TsukesenDt = Value
        End Set
    End Property
    '
    '_TsukesenTable(ENS02_Begin)の1行目の(初期張力(kN.))の保持用
    '
    Public Property ENS02_TsukesenIniTension() As String
        Get
            Return _ENS02_TsukesenIniTension
        End Get
        Set(ByVal Value As String)
            _ENS02_TsukesenIniTension = Value
        End Set
    End Property
    '
    '_TsukesenTable(ENS02_Begin)の1行目の(張力増加量)の保持用
    '
    Public Property ENS02_TsukesenTensionZoukaryou() As String
        Get
            Return _ENS02_TsukesenTensionZoukaryou
        End Get
        Set(ByVal Value As String)
            _ENS02_TsukesenTensionZoukaryou = Value
        End Set
    End Property
    '
    '連結ロープの行数
    ' 
    Public Property ENS02_RenketsuRopeRN() As Integer
        Get
            Return _ENS02_RenketsuRopeRN
        End Get
        Set(ByVal Value As Integer)
            ' Writing this does not touch _ENS02_RenketsuRopeDt, and assigning a table there does
            ' not update this count.
            _ENS02_RenketsuRopeRN = Value
        End Set
    End Property
    '
    '_RenketsuRopeTable(ENS02_Begin)の全情報
    ' 
    Public WriteOnly Property ENS02_RenketsuRopeDt() As DataTable
        Set(ByVal Value As DataTable)
            ' Nothing is a valid value here: ENS02_RenketsuRopeDr then returns Nothing.
            _ENS02_RenketsuRopeDt = Value
        End Set
    End Property
    ' 
    ' 引込み線及び防振線に構成する附属線の断面積・外径・単位質量・弾性係数・線膨張係数
    ' 
    '「牽引索設定(延線工程)」
    ' 
    '「新規作成時の参照選択からは常に1が選択される」、「単線(ヘルプ)からはNが選択される」
    Public Property ENS02_HikisenRD() As Integer
        Get
            Return _ENS02_HikisenRD
        End Get
        Set(ByVal Value As Integer)
            ' Any Integer is kept. The choice between 1 and N described above is made by the
            ' caller, not enforced here.
            _ENS02_HikisenRD = Value
        End Set
    End Property
    '
    '_HikisenTable(1行)の全情報
    '
    Public WriteOnly Property ENS02_HikisenDt() As DataTable
        Set(ByVal Value As DataTable)
            ' Must receive a table with at least one row before ENS02_HikisenDr is read.
            _ENS02_HikisenDt = Value
        End Set
    End Property

    ' 
    '選択した作業終了時における牽引索設定(延線工程)の指示線及び連結索の全プロパティー
    '

    ' -連結子回転数
    Public Property TKS02_ShijisenRD() As Integer
        '連結子回転数
        Get
            Return _TKS02_ShijisenRD
        End Get
        Set(ByVal Value As Integer)
            _TKS02_ShijisenRD = Value
        End Set
    End Property
    '
    ' _ShijisenTableの全情報
    ' 
    Public WriteOnly Property TKS02_ShijisenDt() As DataTable
        Set(ByVal Value As DataTable)
            ' Feeds TKS02_ShijisenDr, which reads row 0 without a guard.
            _TKS02_ShijisenDt = Value
        End Set
    End Property

    '
    ' _phaseSingle.Rows(0).Item("DanseiC")⇒ShijisenDanseikeisuu
    ' 
    Public Property TKS02_ShijisenDanseikeisuu() As String
        Get
            Return _TKS02_ShijisenDanseikeisuu
        End Get
        Set(ByVal Value As String)
            _TKS02_ShijisenDanseikeisuu = Value
        End Set
    End Property
    '
    ' _phaseSingle.Rows(0).Item("ZoukaritsuC")⇒ShijisenTensionZoukaritsu
    ' 
    Public Property TKS02_ShijisenTensionZoukaritsu() As String
        Get
            Return _TKS02_ShijisenTensionZoukaritsu
        End Get
        Set(ByVal Value As String)
            _TKS02_ShijisenTensionZoukaritsu = Value
        End Set
    End Property

    ''' <summary>
    ''' Like TTS02_HuzokusenRDN, stored on its own and never used by TKS02_HuzokusenDr.
    ''' </summary>
    Public Property TKS02_HuzokusenRDN() As Integer
        Get
            Return _TKS02_HuzokusenRDN
        End Get
        Set(ByVal Value As Integer)
            _TKS02_HuzokusenRDN = Value
        End Set
    End Property
    Public WriteOnly Property TKS02_HuzokusenDt() As DataTable
        Set(ByVal Value As DataTable)
            ' Nothing is accepted and makes TKS02_HuzokusenDr return Nothing.
            _TKS02_HuzokusenDt = Value
        End Set
    End Property
    '
    '_HuzokusenTable(初期張力(kN.))の保持用「項目」という項目について(1行)の保持用
    '
    Public Property TKS02_HuzokusenIniTension() As String
        Get
            Return _TKS02_HuzokusenIniTension
        End Get
        Set(ByVal Value As String)
            _TKS02_HuzokusenIniTension = Value
        End Set
    End Property
    '
    '_HuzokusenTable(張力増加量)の保持用「項目」という項目について(1行目)の保持用
    '
    Public Property TKS02_HuzokusenTensionZoukaryou() As String
        Get
            Return _TKS02_HuzokusenTensionZoukaryou
        End Get
        Set(ByVal Value As String)
            _TKS02_HuzokusenTensionZoukaryou = Value
        End Set
    End Property
    '
    '上流作業の連結ロープデータを持つプロパティー
    ' 
    Public WriteOnly Property TKS02_RenketsuRopeDt() As DataTable
        Set(ByVal Value As DataTable)
            ' Feeds TKS02_RenketsuRopeDr, which has no Nothing guard.
            _TKS02_RenketsuRopeDt = Value
        End Set
    End Property
    Public Property TKS02_RenketsuRopeIniTension() As String
        Get
            Return _TKS02_RenketsuRopeIniTension
        End Get
        Set(ByVal Value As String)
            _TKS02_RenketsuRopeIniTension = Value
        End Set
    End Property
    Public Property TKS02_RenketsuRopeTensionZoukaritsu() As String
        Get
            Return _TKS02_RenketsuRopeTensionZoukaritsu
        End Get
        Set(ByVal Value As String)
            _TKS02_RenketsuRopeTensionZoukaritsu = Value
        End Set
    End Property
    '
    '検討した作業終了時における全プロパティー(新規選択開のSubベースにおいてバインディングされている)
    '
    '
    '先端重量からの値を持つプロパティー
    '
    Public Property TTS03_SentanWeight() As String
        Get
            Return _TTS03_SentanWeight
        End Get
        Set(ByVal Value As String)
            _TTS03_SentanWeight = Value
        End Set
    End Property
    Public Property TTS03_SentanWeightOther() As String
        Get
            Return _TTS03_SentanWeightOther
        End Get
        Set(ByVal Value As String)
            _TTS03_SentanWeightOther = Value
        End Set
    End Property
    Public Property TTS03_TsurikinWeight() As String
        Get
            Return _TTS03_TsurikinWeight
        End Get
        Set(ByVal Value As String)
            _TTS03_TsurikinWeight = Value
        End Set
    End Property
    Public Property TTS03_TsurikinDanmenseki() As String
        Get
            Return _TTS03_TsurikinDanmenseki
        End Get
        Set(ByVal Value As String)
            _TTS03_TsurikinDanmenseki = Value
        End Set
    End Property
    Public Property TTS03_TsurikinSpace() As String
        Get
            Return _TTS03_TsurikinSpace
        End Get
        Set(ByVal Value As String)
            _TTS03_TsurikinSpace = Value
        End Set
    End Property
    Public Property TTS03_ShijikiWeight() As String
        Get
            Return _TTS03_ShijikiWeight
        End Get
        Set(ByVal Value As String)
            _TTS03_ShijikiWeight = Value
        End Set
    End Property
    Public Property TTS03_MaxShijiPointTension() As String
        Get
            Return _TTS03_MaxShijiPointTension
        End Get
        Set(ByVal Value As String)
            _TTS03_MaxShijiPointTension = Value
        End Set
    End Property
    Public Property TTS03_SGKentouWind() As String
        Get
            Return _TTS03_SGKentouWind
        End Get
        Set(ByVal Value As String)
            _TTS03_SGKentouWind = Value
        End Set
    End Property
    Public Property TTS03_TenkaiHoukou() As Integer
        Get
            Return _TTS03_TenkaiHoukou
        End Get
        Set(ByVal Value As Integer)
            _TTS03_TenkaiHoukou = Value
        End Set
    End Property
    '
    '1つに結合した_先端重量と_先端附加重量する
    '
    Public Property ENS03_SentanWeight() As String
        Get
            Return _ENS03_SentanWeight
        End Get
        Set(ByVal Value As String)
            _ENS03_SentanWeight = Value
        End Set
    End Property

    '
    '1つに結合した_先端重量と_先端附加重量する
    '
    Public Property ENS03_SentanWeightOther() As String
        Get
            Return _ENS03_SentanWeightOther
        End Get
        Set(ByVal Value As String)
            _ENS03_SentanWeightOther = Value
        End Set
    End Property

    '
    '吊金具の重量からの値を持つプロパティー
    '
    Public Property ENS03_TsurikinWeight() As String
        Get
            Return _ENS03_TsurikinWeight
        End Get
        Set(ByVal Value As String)
            _ENS03_TsurikinWeight = Value
        End Set
    End Property

    '
    '吊金具の断面積からの値を持つプロパティー
    '
    Public Property ENS03_TsurikinDanmenseki() As String
        Get
            Return _ENS03_TsurikinDanmenseki
        End Get
        Set(ByVal Value As String)
            _ENS03_TsurikinDanmenseki = Value
        End Set
    End Property
    '
    '吊金具の間隔からの値を持つプロパティー
    '
    Public Property ENS03_TsurikinSpace() As String
        Get
            Return _ENS03_TsurikinSpace
        End Get
        Set(ByVal Value As String)
            _ENS03_TsurikinSpace = Value
        End Set
    End Property
    '
    '指示物重量からの値を持つプロパティー
    '
    Public Property ENS03_ShijikiWeight() As String
        Get
            Return _ENS03_ShijikiWeight
        End Get
        Set(ByVal Value As String)
            _ENS03_ShijikiWeight = Value
        End Set
    End Property

    '
    '最大指示点張力からの値を持つプロパティー
    '
    Public Property ENS03_MaxShijiPointTension() As String
        Get
            Return _ENS03_MaxShijiPointTension
        End Get
        Set(ByVal Value As String)
            _ENS03_MaxShijiPointTension = Value
        End Set
    End Property

    '
    '横転困難風速からの値を持つプロパティー
    '
    Public Property ENS03_SGKentouWind() As String
        Get
            Return _ENS03_SGKentouWind
        End Get
        Set(ByVal Value As String)
            _ENS03_SGKentouWind = Value
        End Set
    End Property

    '
    '延線方向からの値を持つプロパティー
    '
    Public Property ENS03_EnsenHoukou() As Integer
        Get
            Return _ENS03_EnsenHoukou
        End Get
        Set(ByVal Value As Integer)
            _ENS03_EnsenHoukou = Value
        End Set
    End Property

    '
    '先端重量からの値を持つプロパティー
    '
    Public Property TKS03_SyuutanWeight() As String
        Get
            Return _TKS03_SyuutanWeight
        End Get
        Set(ByVal Value As String)
            _TKS03_SyuutanWeight = Value
        End Set
    End Property

    '
    '1つに結合した_先端重量と_先端附加重量する
    '
    Public Property TKS03_SyuutanWeightOther() As String
        Get
            Return _TKS03_SyuutanWeightOther
        End Get
        Set(ByVal Value As String)
            _TKS03_SyuutanWeightOther = Value
        End Set
    End Property

    '
    '吊金具の重量からの値を持つプロパティー
    '
    Public Property TKS03_TsurikinWeight() As String
        Get
            Return _TKS03_TsurikinWeight
        End Get
        Set(ByVal Value As String)
            _TKS03_TsurikinWeight = Value
        End Set
    End Property

    '
    '吊金具の断面積からの値を持つプロパティー
    '
    Public Property TKS03_TsurikinDanmenseki() As String
        Get
            Return _TKS03_TsurikinDanmenseki
        End Get
        Set(ByVal Value As String)
            _TKS03_TsurikinDanmenseki = Value
        End Set
    End Property
    '
    '吊金具の間隔からの値を持つプロパティー
    '
    Public Property TKS03_TsurikinSpace() As String
        Get
            Return _TKS03_TsurikinSpace
        End Get
        Set(ByVal Value As String)
            _TKS03_TsurikinSpace = Value
        End Set
    End Property
    '
    '指示物重量からの値を持つプロパティー
    '
    Public Property TKS03_ShijikiWeight() As String
        Get
            Return _TKS03_ShijikiWeight
        End Get
        Set(ByVal Value As String)
            _TKS03_ShijikiWeight = Value
        End Set
    End Property
    '
    '最大指示点張力からの値を持つプロパティー
    '
    Public Property TKS03_MaxShijiPointTension() As String
        Get
            Return _TKS03_MaxShijiPointTension
        End Get
        Set(ByVal Value As String)
            _TKS03_MaxShijiPointTension = Value
        End Set
    End Property

    '
    '横転困難風速からの値を持つプロパティー
    '
    Public Property TKS03_SGKentouWind() As String
        Get
            Return _TKS03_SGKentouWind
        End Get
        Set(ByVal Value As String)
            _TKS03_SGKentouWind = Value
        End Set
    End Property

    '
    '回収方向からの値を持つプロパティー
    '
    Public Property TKS03_KaisyuuHoukou() As Integer
        Get
            Return _TKS03_KaisyuuHoukou
        End Get
        Set(ByVal Value As Integer)
            _TKS03_KaisyuuHoukou = Value
        End Set
    End Property

#Region "IDisposable Support"
    'IDisposableの実装です
    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The If has no body, so neither the disposing argument nor a repeat call changes what
        ' happens. Each call only marks the object disposed, and the DataTables it references are
        ' not disposed here.
        If Not Me.disposedValue Then
        End If
        ' Nothing else in the class reads disposedValue. Properties keep working after Dispose,
        ' and the held tables stay reachable until the object itself is collected.
        Me.disposedValue = True
    End Sub
#End Region
    ''' <summary>
    ''' Calling this more than once has the same effect each time, because the overload above does
    ''' the same thing on every call.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' Tells the garbage collector not to run a finalizer for this object. It is reached only
        ' if Dispose(True) returns without throwing.
        GC.SuppressFinalize(Me)
    End Sub
End Class
