''' <summary>
''' Keeps entries by string key, each pairing a notification state with its message.
''' </summary>
Public Class NotificationRegistry

    Private ReadOnly _entries As Dictionary(Of String, NotificationRegistry.NotificationEntry)

    ''' <summary>
    ''' The names are lowercase and the values run from 0 to 6; init is 0, so a default entry reads
    ''' as init.
    ''' </summary>
    <Serializable()>
    Public Enum EnumNotificacion
        init = 0
        cancelled = 1
        timed_out = 2
        not_completed = 3
        declined = 4
        completed = 5
        processing = 6
    End Enum

    Public Class NotificationEntry

        Public ReadOnly State As NotificationRegistry.EnumNotificacion
        Public ReadOnly Message As String

    End Class

End Class
