<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0")> _
Friend NotInheritable Class cfgFrmRMain
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' Synchronized wraps the one shared instance, so access from several threads is serialized.
    ''' </summary>
    Private Shared defaultInstance As cfgFrmRMain = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New cfgFrmRMain()), cfgFrmRMain)

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
    End Sub

    Public Shared ReadOnly Property [Default]() As cfgFrmRMain
        Get
            Return defaultInstance
        End Get
    End Property

    ''' <summary>
    ''' The value is user-scoped, so each Windows user has their own, and it is False until one is
    ''' saved. Changes persist only when Save is called; SaveMySettingsOnExit does not cover this
    ''' class.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property TaniR() As Boolean
        Get
            ' The indexer returns Object, so the stored value is converted back to Boolean.
            Return CType(Me("TaniR"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("TaniR") = value
        End Set
    End Property
End Class

''' <summary>
''' TaniT follows the same pattern in its own class, so it is saved separately from TaniR.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0")> _
Friend NotInheritable Class cfgFrmTMain
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As cfgFrmTMain = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New cfgFrmTMain()), cfgFrmTMain)

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
    End Sub

    Public Shared ReadOnly Property [Default]() As cfgFrmTMain
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property TaniT() As Boolean
        Get
            Return CType(Me("TaniT"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("TaniT") = value
        End Set
    End Property
End Class
