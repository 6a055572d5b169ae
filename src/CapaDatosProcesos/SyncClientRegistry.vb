Public Class SyncClientRegistry

    ''' <summary>
    ''' Holds any number of IOrderSink implementations, in insertion order.
    ''' </summary>
    Private _clients As List(Of IOrderSink)

    Public Sub New(ParamArray clientes() As IOrderSink)
        _clients = New List(Of IOrderSink)(clientes)
    End Sub

    ''' <summary>
    ''' Tells every client the document a weblink order was closed with.
    ''' </summary>
    Public Sub NotificarDocumento(ByVal IdWeblink As Integer, ByVal Serie As String, ByVal Numero As String, ByVal Tipo As CapaUtil.ModTiposTpv.TiposDocumento)
        For Each Cliente As IOrderSink In _clients
            Cliente.SaveOrderDocument(IdWeblink, Serie, Numero, Tipo)
        Next
    End Sub

End Class
