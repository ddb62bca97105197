Namespace My

    ''' <summary>
    ''' ユーザー設定 (Settings.settings)
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>単独径間の設定の自動保存</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoSaveT() As Boolean
            Get
                Return CType(Me("AutoSaveT"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoSaveT") = value
            End Set
        End Property

        ''' <summary>連続径間の設定の自動保存</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoSaveR() As Boolean
            Get
                Return CType(Me("AutoSaveR"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoSaveR") = value
            End Set
        End Property

        ''' <summary>メインメニューの表示位置を保存済みか</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FrmTopLocationSave() As Boolean
            Get
                Return CType(Me("FrmTopLocationSave"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FrmTopLocationSave") = value
            End Set
        End Property

        ''' <summary>メインメニューの表示位置</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property FrmTopLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("FrmTopLocation"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("FrmTopLocation") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.TsuriKinsya.My.MySettings
            Get
                Return Global.TsuriKinsya.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
