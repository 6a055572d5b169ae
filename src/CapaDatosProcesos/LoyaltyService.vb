''' <summary>
''' The loyalty provider the sales use (OrderEntry and InvoiceCommandService ask it for it).
''' No provider's protocol is in any file (the provider classes are left out), so the provider
''' is a plain stand-in that refuses every call: it never validates a customer nor accepts a sale.
''' </summary>
Public NotInheritable Class LoyaltyService

    Public Shared Function GetProvider() As LoyaltyProviderBase
        Return New UnavailableProvider()
    End Function

    ''' <summary>
    ''' Stand-in for an outside loyalty service that can't be had: answers "not available".
    ''' </summary>
    Private NotInheritable Class UnavailableProvider
        Inherits LoyaltyProviderBase

        Private Const NotAvailable As String = "Fidelización no disponible"

        Public Overrides ReadOnly Property ProviderCode As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overrides ReadOnly Property ProviderKind As ProviderMode
            Get
                Return ProviderMode.Default
            End Get
        End Property

        Public Overrides ReadOnly Property SupportsRedeem As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property RequiresCustomer As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Function ValidateCustomer(number As Integer, code As String, text As String) As (Boolean, CapaDatosProcesos.Loyalty.Models.Cliente, String)
            Return (False, Nothing, NotAvailable)
        End Function

        Public Overrides Sub Reload()
        End Sub

        Public Overrides Function RegistrarVenta(ByVal Empleado As Integer, ByVal NombreEmpleado As String, ByVal Documento As DocumentoVenta,
                                                 ByVal CodigoLoyalty As String, ByVal Cupones As IEnumerable(Of CapaDatosProcesos.Loyalty.Models.Cupon)) As (Boolean, String)
            Return (False, NotAvailable)
        End Function
    End Class
End Class
