Option Strict On
Option Explicit On

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.zAnulaLicencias.My.MySettings
            Get
                ' Returns the shared Default instance, so every caller of My.Settings reads and
                ' changes the same settings object.
                Return Global.zAnulaLicencias.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
