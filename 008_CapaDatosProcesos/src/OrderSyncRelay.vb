Imports CapaUtil

Partial Public Class OrderSyncRelay : Implements IOrderSink

    Private _log As ILog
    Private _session As SessionContext
    Private _client As bvu

    ''' <summary>
    ''' Disabled is 0, so an unset SyncMode reads as Disabled.
    ''' </summary>
    Private Enum SyncMode
        Disabled = 0
        Enabled = 1
        Debug = 2
    End Enum

End Class
