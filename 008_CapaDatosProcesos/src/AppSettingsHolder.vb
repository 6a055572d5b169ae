Public Class AppSettingsHolder
    ''' <summary>
    ''' This field is Shared, so every caller in the AppDomain sees the same instance.
    ''' </summary>
    Private Shared _instance As AppSettingsHolder
    Private _registry As SyncClientRegistry
    Private ReadOnly _relay As OrderSyncRelay
End Class
