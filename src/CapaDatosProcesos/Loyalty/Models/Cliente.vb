Namespace Loyalty.Models
''' <summary>
''' Datos del cliente que nos devuelve LoyaltyWS
''' </summary>
<Serializable()>
Public Class Cliente

    ''' <summary>
    ''' Identificador del cliente tal como lo usar el WS y se le debe pasar al llamar a los métodos
    ''' </summary>
    ''' <remarks> Hay que tener en cuenta que en algunos casos se antepone un prefijo a este ID </remarks>
    Public Property Id As String
    ''' <summary>
    ''' Identificador para el código de barras.
    ''' </summary>
    Public Property IdLectura As String
    ''' <summary>
    ''' Detalles adicionales en texto libre que usaremos solo para visualizarlas en TPV
    ''' </summary>
    Public Property Detalles As String
    ''' <summary>
    ''' Url que nos abre la ficha del cliente en la web
    ''' </summary>
    Public Property UrlParaVenta As String

    ''' <summary>
    ''' Cupon is also marked Serializable, which binary serialization of CuponesDisponibles needs.
    ''' </summary>
    Public Property NombreCliente As String
    ''' <summary>
    ''' Teléfono del cliente, Nothing si no lo tiene
    ''' </summary>
    Public Property Phone As String
    ''' <summary>
    ''' Saldo de puntos si el cliente tuviera
    ''' </summary>
    Public Property SaldoPuntos As Integer
    ''' <summary>
    ''' Importe que representan los puntos que ya tiene acomulados
    ''' </summary>
    Public Property ImportePuntos As Decimal
    ''' <summary>
    ''' Si no es 0 el descuento de primera vez que se va a hacer al cliente
    ''' </summary>
    Public Property DtoPrimeraVisita As Decimal
    ''' <summary>
    ''' These strings are Nothing until set. CuponesDisponibles below has no initializer either, so
    ''' check it for Nothing before iterating.
    ''' </summary>
    Public Property NombreDtoPrimeraVisita As String
    ''' <summary>
    ''' Lista de cupones (promociones) que puede usar el cliente
    ''' </summary>
    Public Property CuponesDisponibles As List(Of Cupon)

End Class


End Namespace
