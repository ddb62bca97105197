Namespace My.Resources

    ''' <summary>
    ''' リソース (Resources.resx) の読み出し
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("TsuriKinsya.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        ''' <summary>icon</summary>
        Friend ReadOnly Property icon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("icon", resourceCulture), Global.System.Drawing.Icon)
            End Get
        End Property

        ''' <summary>JyuudanZu</summary>
        Friend ReadOnly Property JyuudanZu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JyuudanZu", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>TT_TK_CircleKinsya</summary>
        Friend ReadOnly Property TT_TK_CircleKinsya() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TT_TK_CircleKinsya", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>TT_XKinsya</summary>
        Friend ReadOnly Property TT_XKinsya() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TT_XKinsya", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>TTB_Tsurikin</summary>
        Friend ReadOnly Property TTB_Tsurikin() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TTB_Tsurikin", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>TTA_Tsurikin</summary>
        Friend ReadOnly Property TTA_Tsurikin() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TTA_Tsurikin", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>EN_CircleKinsya</summary>
        Friend ReadOnly Property EN_CircleKinsya() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EN_CircleKinsya", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>TK_XKinsya</summary>
        Friend ReadOnly Property TK_XKinsya() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TK_XKinsya", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>ENB_Tsurikin</summary>
        Friend ReadOnly Property ENB_Tsurikin() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ENB_Tsurikin", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>ENA_Tsurikin</summary>
        Friend ReadOnly Property ENA_Tsurikin() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ENA_Tsurikin", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>TKB_Tsurikin</summary>
        Friend ReadOnly Property TKB_Tsurikin() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TKB_Tsurikin", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>TKA_Tsurikin</summary>
        Friend ReadOnly Property TKA_Tsurikin() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TKA_Tsurikin", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
