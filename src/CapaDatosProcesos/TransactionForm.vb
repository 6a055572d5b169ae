Public Class TransactionForm
    Implements IDevicePrinter


    ''' <summary>
    ''' Any method bound to one of these delegates must match its parameter list in type and order.
    ''' </summary>
    Protected Delegate Sub OperationCompletedHandler(estadoFinal As PaymentGatewayManager.Operacion, ImporteAplicado As Decimal, ventaDivisa As Boolean)
    Protected Delegate Sub MessageHandler(mensaje As String)
    Protected Delegate Sub ResultHandler(mostrar As Boolean, mensaje As String)


    ''' <summary>
    ''' The state of the operation running on a remote device, which prints its own receipts: the
    ''' last operation, message and result are kept for whoever follows the payment.
    ''' </summary>
    Private _operation As PaymentGatewayManager.Operacion
    Private _amount As Decimal
    Private _message As String = ""
    Private _success As Boolean
    Private _isOpen As Boolean

    Public Sub PrintOperation(ByVal operation As PaymentGatewayManager.Operacion, ByVal amount As Decimal, Optional ByVal isCopy As Boolean = False) Implements IDevicePrinter.PrintOperation
        _operation = operation
        _amount = amount
    End Sub

    Public Sub PrintMessage(ByVal message As String) Implements IDevicePrinter.PrintMessage
        _message = message
    End Sub

    Public Sub ReportStatus(ByVal success As Boolean, ByVal message As String) Implements IDevicePrinter.ReportStatus
        _success = success
        _message = message
    End Sub

    Public ReadOnly Property IsReady As Boolean Implements IDevicePrinter.IsReady
        Get
            Return True
        End Get
    End Property

    Public WriteOnly Property IsOpen As Boolean Implements IDevicePrinter.IsOpen
        Set(value As Boolean)
            _isOpen = value
        End Set
    End Property
End Class


Public Class SessionInfo
    Public Property Identifier As String
    Private _description As String
    Private _isActive As Boolean

End Class

''' <summary>
''' Clase que encapsula un objeto de datos de respuesta del equipo de pago
''' </summary>
Public Class TerminalInfo
    Public Property Code As String
    Public Property Name As String
    Public Property Location As String
End Class
