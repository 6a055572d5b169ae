' Tracks private tab-kind and flag state alongside a read-only IsReady property.
Imports CapaUtil

Public Class CaptureConfigForm

    Private Enum TabKind
        Primary = 0
        Secondary = 1
    End Enum
    ''' <summary>
    ''' Starts as Primary, because Primary is the enum member with value 0.
    ''' </summary>
    Private currentTabKind As TabKind
    Private firstState As Boolean
    Private secondState As Boolean

    Public ReadOnly Property IsReady As Boolean

End Class
