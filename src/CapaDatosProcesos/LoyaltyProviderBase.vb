Partial Public MustInherit Class LoyaltyProviderBase

    Public MustOverride ReadOnly Property ProviderCode As String

    Public MustOverride ReadOnly Property ProviderKind As ProviderMode

    Public MustOverride ReadOnly Property SupportsRedeem As Boolean

    ''' <summary>
    ''' Returns three unnamed values that callers read as Item1, Item2 and Item3.
    ''' </summary>
    Public MustOverride Function ValidateCustomer(number As Integer, code As String, text As String) As (Boolean, CapaDatosProcesos.Loyalty.Models.Cliente, String)

    Public MustOverride Sub Reload()

    Public MustOverride ReadOnly Property RequiresCustomer As Boolean

    ''' <summary>
    ''' Registers a saved sale with the provider (employee, document, the order's loyalty code and
    ''' the coupons it used): Item1 tells whether it was accepted, Item2 the provider's reason.
    ''' </summary>
    Public MustOverride Function RegistrarVenta(ByVal Empleado As Integer, ByVal NombreEmpleado As String, ByVal Documento As DocumentoVenta,
                                                ByVal CodigoLoyalty As String, ByVal Cupones As IEnumerable(Of CapaDatosProcesos.Loyalty.Models.Cupon)) As (Boolean, String)

    ''' <summary>
    ''' The cloud service an Externo provider registers the sale's amount and points with.
    ''' </summary>
    Public ReadOnly Property Settings As New ExternalLoyaltyService

    ''' <summary>
    ''' Stand-in: the external loyalty cloud's protocol is in no file, so it refuses every sale.
    ''' </summary>
    Public Class ExternalLoyaltyService
        Public Function RegistrarVenta(ByVal Total As Decimal, ByVal Puntos As Integer, ByVal ClienteId As String) As Task(Of (Boolean, String))
            Return Task.FromResult((False, "External loyalty service not available"))
        End Function
    End Class

    ''' <summary>
    ''' Default is 0, so an unset value reads as Default.
    ''' </summary>
    Public Enum ProviderMode As Integer
        [Default] = 0
        Pending = 1
        Completed = 2
        Failed = 3
        ''' <summary>
        ''' A provider of its own cloud service: the sale's amount and points go to it by the
        ''' customer's loyalty id.
        ''' </summary>
        Externo = 4
    End Enum
End Class
