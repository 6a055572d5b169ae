Public Class TransactionForm
    Implements IDevicePrinter


    ''' <summary>
    ''' Any method bound to one of these delegates must match its parameter list in type and order.
    ''' </summary>
    Protected Delegate Sub OperationCompletedHandler(estadoFinal As PaymentGatewayManager.Operacion, ImporteAplicado As Decimal, ventaDivisa As Boolean)
    Protected Delegate Sub MessageHandler(mensaje As String)
    Protected Delegate Sub ResultHandler(mostrar As Boolean, mensaje As String)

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
