' A coupon a Cliente may use, with a type, a value and a promotion code; with default Newtonsoft
' settings, JSON carries only Id, Tipo, Valor and Code.
Namespace Loyalty.Models
''' <summary>
''' Cupón que se aplicará como descuento al cliente
''' </summary>
<Serializable()>
Public Class Cupon

    Public Property Id As String

    ''' <summary>
    ''' An unset coupon has the type Ninguno, because it is the enum's zero value.
    ''' </summary>
    Public Property Tipo As TipoCupon

    Public Property Valor As Decimal

    <Newtonsoft.Json.JsonProperty(PropertyName:="Code")>
    Public Property CodigoPromocion As String
    <Newtonsoft.Json.JsonIgnore()>
    Public Property Descripcion As String
    <Newtonsoft.Json.JsonIgnore()>
    Public Property FechaCaducidad As Date
    <Serializable()>
    Public Enum TipoCupon
        Ninguno
        DescuentoPct
        DescuentoImporte
        Articulo
    End Enum
End Class
End Namespace
