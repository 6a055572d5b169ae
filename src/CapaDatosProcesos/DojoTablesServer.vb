Imports CapaUtil
Imports BdpDojo.EPOS.Server
Imports System.Threading
Imports CapaDatos.DsParametrosTpv
Imports CapaDatos.DsConfigPasarelaPago

Partial Public Class DojoTablesServer : Implements ITablesAPIServer, IDisposable

    ''' <summary>
    ''' Public constant, the same for every instance.
    ''' </summary>
    Public Const TerminalId As String = "SP703Q95"
    Private ReadOnly _log As ILog
    Private ReadOnly _ownsLog As Boolean    'Indica si el ILog se ha creado para este objeto (==True) o ya existía (==False).
    Private ReadOnly _tablesLog As ILog
    Private ReadOnly _connector As DojoTablesConnector

    Private _seriesCatalog As TerminalSeriesCatalog
    ''' <summary>
    ''' ReadOnly operation data: amount, date, terminal and order are fixed at construction for this
    ''' one charge or refund.
    ''' </summary>
    Private ReadOnly _amount As Decimal
    Private ReadOnly _date As DateTime
    Private ReadOnly _terminalCode As Integer
    Private ReadOnly _orderId As String

    Private _cancellationToken As CancellationToken     'Token que puede detener la operación de cobro/devolución.
    Private ReadOnly _cancellationSource As CancellationTokenSource   'Objeto que se va a usar para cancelar la operación de cobro/devolución en proceso.
    Private _disposed As Boolean ' Marca si el metodo dispose ya ha sido llamado.
    Private ReadOnly _paymentMethod As FormasDePagoRow
    Private ReadOnly _terminalConfig As PosTerminalConfig
    Private ReadOnly _printDesignProvider As IProveedorDisenyosImpresion
    Private ReadOnly _isRefund As Boolean
    Private ReadOnly _reference As String
    Private ReadOnly _paylinkConfig As Config_VisaPaylinkRow
    ''' <summary>
    ''' Keyed by Guid. Dictionary is not thread-safe, so concurrent access needs outside locking.
    ''' </summary>
    Private ReadOnly _pendingOperations As Dictionary(Of Guid, DojoTablesServer.PendingOperation)

    Private Class PendingOperation
        Private _lock As ServiceLockHolder
        Private _document As DocumentHeader
    End Class


    Public Sub Dispose() Implements IDisposable.Dispose
        _cancellationSource?.Dispose()
        _lock?.Dispose()
        _disposed = True
    End Sub
End Class
