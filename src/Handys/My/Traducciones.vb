' Exposes one shared application settings object, reachable as My.Settings. MySettings holds a
' single instance created when the type is first used. The SettingsAccess module's Settings
' property returns that same instance, so every caller reads and writes one object.
Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.3.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the new instance so that settings access from several threads is
        ''' serialized through one lock.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

<Global.Microsoft.VisualBasic.HideModuleName(), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Module SettingsAccess

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
    Friend ReadOnly Property Settings() As Global.Handys.My.MySettings
        Get
            Return Global.Handys.My.MySettings.Default
        End Get
    End Property
End Module
