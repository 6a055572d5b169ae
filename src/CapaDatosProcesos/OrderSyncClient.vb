' An IOrderSink bound to one endpoint and terminal code, with a log.
Imports CapaUtil

Partial Public Class OrderSyncClient : Implements IOrderSink

    Private _log As ILog
    Private _endpoint As String
    Private _terminalCode As Integer

End Class
