''' <summary>
''' 単導体専用データクラス
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class ClsDataTandoku
    Implements IDisposable
    'true:単導体 false:複導体(三導体)
    'この変数は処理には使っていない
    Private _KentouTani As Boolean
    ''' <summary>
    ''' Holds 0 until Shijisen is assigned, which is outside the 1-based numbering noted beside it.
    ''' The setter stores any Integer without checking it against the rows of _dtPowerLine or
    ''' _dtWireRope.
    ''' </summary>
    Private _Shijisen As Integer              'DataDBの選択は左から1スタート

#Region "選択した描画導体ページのプロパティー"
    'KentouTaniがtrue:単導体の場合関連データが変わる
    'データベースから取得したデータを代入する為外部からの代入のみ(set)
    Private _dtPowerLine As DataTable
    ''' <summary>
    ''' Set only through the WriteOnly Shijisen_WRDt and read only as its first row through
    ''' Shijisen_WR.
    ''' </summary>
    Private _dtWireRope As DataTable
    ''' <summary>
    ''' Kept separately from _dtWireRope. Shijisen_WRDanseiKeisuu does not read it out of
    ''' Shijisen_WR, so the two can differ unless the caller copies one into the other.
    ''' </summary>
    Private _WrDanseiKeisuu As String
    Private _ShijiAnzenritsu As String
    ''' <summary>
    ''' The Sg fields from here and the Msk fields from _MskMaxSouteiTension on form two parallel
    ''' sets of String inputs. Each is read and written only through its own property with no
    ''' parsing or checks, so Nothing or non-numeric text is kept as given.
    ''' </summary>
    Private _SgTsurikinWeight As String
    Private _SgTsurikinDanmenseki As String
    Private _SgAvrTsurikinSpace As String
    Private _SgMinEnsenTension As String
    Private _SgWind As String
    Private _SgWidthRenketsuRopeTaniWeight As String
    Private _SgWidthRenketsuRopeChokkei As String
    Private _SgHeightRenketsuRopeTaniWeight As String
    Private _SgHeightRenketsuRopeRealLength As String
    Private _SgSaikaPLWRTaniWeight As String
    Private _SgSaikaPLWRChokkei As String
    ''' <summary>
    ''' Only the Msk set has this maximum-tension field, and only the Sg set has _SgMinEnsenTension.
    ''' The remaining Sg and Msk fields pair up one to one by name suffix.
    ''' </summary>
    Private _MskMaxSouteiTension As String
    Private _MskWind As String
    Private _MskTsurikinWeight As String
    Private _MskTsurikinDanmenseki As String
    Private _MskAvrTsurikinSpace As String
    Private _MskWidthRenketsuRopeTaniWeight As String
    Private _MskWidthRenketsuRopeChokkei As String
    Private _MskHeightRenketsuRopeTaniWeight As String
    Private _MskHeightRenketsuRopeRealLength As String
    Private _MskSaikaPLWRTaniWeight As String
    Private _MskSaikaPLWRChokkei As String
#End Region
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
    ' 導線情報(表示する導線の番号)
    ' 
    Public Property Shijisen() As Integer
        Get
            Return _Shijisen
        End Get
        Set(ByVal Value As Integer)
            ' Any Integer is stored, including 0 or values past the end of the tables. Shijisen_PL
            ' and Shijisen_WR do not use it and always return row 0.
            _Shijisen = Value
        End Set
    End Property

    '
    ' dtPowerLine(BDataSet.Tables(_rwPowerLine))".Datatable設定します。
    '
    Public WriteOnly Property Shijisen_PLDt() As DataTable
        Set(ByVal Value As DataTable)
            ' The table can only be read back as its first row through Shijisen_PL; the setter
            ' stores the reference, not a copy.
            _dtPowerLine = Value
        End Set
    End Property
    '
    ' 指示線指示線低下計算のサブフォームから呼ばれる指示線パワーラインテーブルの行を渡す
    '
    Public ReadOnly Property Shijisen_PL() As DataRow
        Get
            ' Returns the live first row, so edits to it change the stored table. Shijisen_PLDt
            ' must first be given a table with at least one row, since Nothing or an empty table
            ' makes this throw.
            Return _dtPowerLine.Rows(0)
        End Get
    End Property
    '
    ' dtWireRope(BDataSet.Tables(_rwWireRope))".Datatable設定します。
    '
    Public WriteOnly Property Shijisen_WRDt() As DataTable
        Set(ByVal Value As DataTable)
            _dtWireRope = Value
        End Set
    End Property
    Public ReadOnly Property Shijisen_WR() As DataRow
        Get
            ' Same rule as Shijisen_PL: with no Nothing guard, Shijisen_WRDt must be assigned a
            ' non-empty table first.
            Return _dtWireRope.Rows(0)
        End Get
    End Property
    'WR(_WireRopeTable)の弾性係数
    Public Property Shijisen_WRDanseiKeisuu() As String
        Get
            Return _WrDanseiKeisuu
        End Get
        Set(ByVal Value As String)
            _WrDanseiKeisuu = Value
        End Set
    End Property

    '指示線の係数
    Public Property Shijisen_Anzenritsu() As String
        Get
            Return _ShijiAnzenritsu
        End Get
        Set(ByVal Value As String)
            ' Stored as text; nothing here computes it from the power-line or wire-rope tables.
            _ShijiAnzenritsu = Value
        End Set
    End Property

#Region "簡易検討時の入力項目"
    '
    ' 吊金具1個の重量
    ' 
    Public Property SG_TsurikinWeight() As String
        Get
            Return _SgTsurikinWeight
        End Get
        Set(ByVal Value As String)
            _SgTsurikinWeight = Value
        End Set
    End Property
    '
    ' 吊金具の断面積
    ' 
    Public Property SG_TsurikinDanmenseki() As String
        Get
            Return _SgTsurikinDanmenseki
        End Get
        Set(ByVal Value As String)
            _SgTsurikinDanmenseki = Value
        End Set
    End Property

    ' 平均吊金具間隔
    Public Property SG_AvrTsurikinSpace() As String
        Get
            Return _SgAvrTsurikinSpace
        End Get
        Set(ByVal Value As String)
            _SgAvrTsurikinSpace = Value
        End Set
    End Property

    '
    ' 必要最小架線張力
    ' 
    Public Property SG_MinEnsenTension() As String
        Get
            Return _SgMinEnsenTension
        End Get
        Set(ByVal Value As String)
            _SgMinEnsenTension = Value
        End Set
    End Property

    Public Property SG_Wind() As String
        Get
            Return _SgWind
        End Get
        Set(ByVal Value As String)
            ' Separate from _MskWind: setting one never changes the other, and the text is kept
            ' without conversion.
            _SgWind = Value
        End Set
    End Property

#End Region

#Region "簡易検討時の入力項目"
    ' 
    ' 連結ロープ(横移動)用 設計・検討単位重量(風速)
    ' 
    Public Property SG_WidthRenketsuRopeTaniWeight() As String
        Get
            Return _SgWidthRenketsuRopeTaniWeight
        End Get
        Set(ByVal Value As String)
            _SgWidthRenketsuRopeTaniWeight = Value
        End Set
    End Property
    ' 
    ' 連結ロープ(横移動)用 直径
    ' 
    Public Property SG_WidthRenketsuRopeChokkei() As String
        Get
            Return _SgWidthRenketsuRopeChokkei
        End Get
        Set(ByVal Value As String)
            _SgWidthRenketsuRopeChokkei = Value
        End Set
    End Property
    ' 
    ' 連結ロープ(高さ方向)用 設計・検討単位重量(風速)
    ' 
    Public Property SG_HeightRenketsuRopeTaniWeight() As String
        Get
            Return _SgHeightRenketsuRopeTaniWeight
        End Get
        Set(ByVal Value As String)
            _SgHeightRenketsuRopeTaniWeight = Value
        End Set
    End Property
    ' 
    ' 連結ロープ(高さ方向)用 運転計画最低気温15℃での実長
    ' 
    Public Property SG_HeightRenketsuRopeRealLength() As String
        Get
            Return _SgHeightRenketsuRopeRealLength
        End Get
        Set(ByVal Value As String)
            _SgHeightRenketsuRopeRealLength = Value
        End Set
    End Property
    ' 
    ' 最下吊架線こう支持点用 (延線終了時) 設計・検討単位重量(風速)
    ' 
    Public Property SG_SaikaPLWRTaniWeight() As String
        Get
            Return _SgSaikaPLWRTaniWeight
        End Get
        Set(ByVal Value As String)
            _SgSaikaPLWRTaniWeight = Value
        End Set
    End Property
    ' 
    ' 最下吊架線こう支持点用 (延線終了時) 直径
    ' 
    Public Property SG_SaikaPLWRChokkei() As String
        Get
            Return _SgSaikaPLWRChokkei
        End Get
        Set(ByVal Value As String)
            _SgSaikaPLWRChokkei = Value
        End Set
    End Property

#End Region
    '
    ' 導線最大定格張力
    ' 
    Public Property MSK_MaxSouteiTension() As String
        Get
            Return _MskMaxSouteiTension
        End Get
        Set(ByVal Value As String)
            ' Like every MSK value this is kept as a String, so callers parse it before using it
            ' in calculations.
            _MskMaxSouteiTension = Value
        End Set
    End Property

    '
    ' 設計・検討風速
    ' 
    Public Property MSK_Wind() As String
        Get
            Return _MskWind
        End Get
        Set(ByVal Value As String)
            _MskWind = Value
        End Set
    End Property
    '
    ' 張力倍率 吊金具1個の重量
    ' 
    Public Property MSK_TsurikinWeight() As String
        Get
            Return _MskTsurikinWeight
        End Get
        Set(ByVal Value As String)
            _MskTsurikinWeight = Value
        End Set
    End Property

    '
    ' 張力倍率 吊金具の断面積
    ' 
    Public Property MSK_TsurikinDanmenseki() As String
        Get
            Return _MskTsurikinDanmenseki
        End Get
        Set(ByVal Value As String)
            _MskTsurikinDanmenseki = Value
        End Set
    End Property
    '
    ' 張力倍率 吊金具の平均間隔
    ' 
    Public Property MSK_AvrTsurikinSpace() As String
        Get
            Return _MskAvrTsurikinSpace
        End Get
        Set(ByVal Value As String)
            _MskAvrTsurikinSpace = Value
        End Set
    End Property

    '
    ' 連結ロープ(横移動)用 設計・検討単位重量(風速)
    ' 
    Public Property MSK_WidthRenketsuRopeTaniWeight() As String
        Get
            Return _MskWidthRenketsuRopeTaniWeight
        End Get
        Set(ByVal Value As String)
            _MskWidthRenketsuRopeTaniWeight = Value
        End Set
    End Property


    '
    ' 連結ロープ(横移動)用 直径
    ' 
    Public Property MSK_WidthRenketsuRopeChokkei() As String
        Get
            Return _MskWidthRenketsuRopeChokkei
        End Get
        Set(ByVal Value As String)
            _MskWidthRenketsuRopeChokkei = Value
        End Set
    End Property

    '
    ' 連結ロープ(高さ方向)用 設計・検討単位重量(風速)
    ' 
    Public Property MSK_HeightRenketsuRopeTaniWeight() As String
        Get
            Return _MskHeightRenketsuRopeTaniWeight
        End Get
        Set(ByVal Value As String)
            _MskHeightRenketsuRopeTaniWeight = Value
        End Set
    End Property
    '
    ' 連結ロープ(高さ方向)用 運転計画最低気温15℃での実長
    ' 
    Public Property MSK_HeightRenketsuRopeRealLength() As String
        Get
            Return _MskHeightRenketsuRopeRealLength
        End Get
        Set(ByVal Value As String)
            _MskHeightRenketsuRopeRealLength = Value
        End Set
    End Property
    '
    ' 最下吊架線こう支持点用 (延線終了時) 設計・検討単位重量(風速)
    ' 
    Public Property MSK_SaikaPLWRTaniWeight() As String
        Get
            Return _MskSaikaPLWRTaniWeight
        End Get
        Set(ByVal Value As String)
            _MskSaikaPLWRTaniWeight = Value
        End Set
    End Property
    '
    ' 最下吊架線こう支持点用 (延線終了時) 直径
    ' 
    Public Property MSK_SaikaPLWRChokkei() As String
        Get
            Return _MskSaikaPLWRChokkei
        End Get
        Set(ByVal Value As String)
            _MskSaikaPLWRChokkei = Value
        End Set
    End Property
#Region "IDisposable Support"
    'IDisposableの実装です
    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The If has no body, so each call, first or repeated, only marks the object disposed. The
        ' DataTables it holds are not disposed here.
        If Not Me.disposedValue Then
        End If
        ' No member of the class reads disposedValue, so properties still return their values
        ' after Dispose.
        Me.disposedValue = True
    End Sub
#End Region
    ''' <summary>
    ''' Repeated calls have the same effect as the first, because the overload above does the same
    ''' thing every time.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' Tells the garbage collector not to run a finalizer for this object. It is reached only
        ' if Dispose(True) returns normally.
        GC.SuppressFinalize(Me)
    End Sub
End Class
