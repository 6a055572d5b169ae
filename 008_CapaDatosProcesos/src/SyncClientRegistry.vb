Public Class SyncClientRegistry

    ''' <summary>
    ''' Holds any number of IOrderSink implementations, in insertion order.
    ''' </summary>
    Private _clients As List(Of IOrderSink)

End Class
