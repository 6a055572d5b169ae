Option Strict On
Option Explicit On

' The project's settings (its settings file is not among the files): the last turn shown,
' which the turn display stores and shows again when it starts (0 before any turn).
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property UltimoTurno() As String
            Get
                Return CType(Me("UltimoTurno"), String)
            End Get
            Set
                Me("UltimoTurno") = Value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.MelteTix.My.MySettings
            Get
                Return Global.MelteTix.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
