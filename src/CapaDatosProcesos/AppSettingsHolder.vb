Public Class AppSettingsHolder
    ''' <summary>
    ''' This field is Shared, so every caller in the AppDomain sees the same instance.
    ''' </summary>
    Private Shared _instance As AppSettingsHolder
    Private _registry As SyncClientRegistry
    Private ReadOnly _relay As OrderSyncRelay

    Private Sub New()
        _relay = New OrderSyncRelay
        _registry = New SyncClientRegistry(_relay)
    End Sub

    ''' <summary>
    ''' The one holder of the process, created on first use.
    ''' </summary>
    Public Shared ReadOnly Property Instancia As AppSettingsHolder
        Get
            If _instance Is Nothing Then _instance = New AppSettingsHolder
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' The clients told of the documents weblink orders are closed with.
    ''' </summary>
    Public ReadOnly Property SyncClients As SyncClientRegistry
        Get
            Return _registry
        End Get
    End Property

    ''' <summary>
    ''' The relay of weblink order changes (moves between orders).
    ''' </summary>
    Public ReadOnly Property Relay As OrderSyncRelay
        Get
            Return _relay
        End Get
    End Property
End Class
