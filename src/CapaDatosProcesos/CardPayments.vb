Public Class CardPayments
  ''' <summary>
  ''' A Structure is a value type, so assigning it copies every field. Changing the copy leaves the
  ''' original untouched.
  ''' </summary>
  Public Structure CardRequest
    Public Id As Integer
    Public Apto As CardPayments.TipoApto
    Public Codigo As String
    Public Terminal As Integer
    Public Tarjeta As String
    Public Titular As String
    Public Producto As CardPayments.TipoProducto
    Public TipoDocumento As CapaUtil.ModTiposTpv.TiposDocumento
    Public Serie As String
    Public Importe As Decimal
    Public Descuento As Decimal
    Public Total As Decimal
    Public Fecha As Date
    Public Referencia As String
    Public Pagado, Anulado, Devolucion As Boolean
    Public Observaciones As String
  End Structure

  ''' <summary>
  ''' DefaultValue only informs designers and serializers. An uninitialised TipoApto is still 0,
  ''' which matches no member.
  ''' </summary>
  <System.ComponentModel.DefaultValue(TipoApto.Distribucion)>
  Public Enum TipoApto As Short 'CAMBIO A UTILIZAR PARA EVITAR ERROR EN TABLET LOGISTICA
    Distribucion = 1 'apto distribución
    Hosteleria = 2 'apto hotelería
    Panaderia = 3 'apto panadería
    Pasteleria = 4 'apto pastelería
    PanaderiaStock = 5 'apto panaderia stock
    PasteleriaStock = 6 'apto pastelería stock
    VentaTienda = 7 'apto venta tienda
    Otro = 8
  End Enum

  ''' <summary>
  ''' Here too an unset TipoProducto is 0, not SinEnvase (1).
  ''' </summary>
  <System.ComponentModel.DefaultValue(TipoProducto.SinEnvase)>
  Public Enum TipoProducto As Short
    SinEnvase = 1 'producto sin envase
    Producto = 2 'producto
  End Enum

  ''' <summary>
  ''' All fields are Private and the structure declares no other members.
  ''' </summary>
  Public Structure CardOptions
    Private _comercio As String
    Private _terminal As String
    Private _clave As String
    Private _puerto As Integer
    Private _tiempoEspera As Integer
    Private _reintentos As Integer
  End Structure
End Class
