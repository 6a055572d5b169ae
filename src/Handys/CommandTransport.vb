' Base for command transports that serialize and send byte-coded commands with string data.
' Subclasses supply the protocol name, the serializer to a MemoryStream and the send step. Command
' codes are grouped by screen, and a session pairs one frame (code, text data, device byte) with a
' printer driver. Each transport keeps its current session, a byte buffer, a worker thread with a
' running flag, and a disposed flag. A TCP connection driver built on PrinterDriverBase holds its
' TcpClient.
Imports System.IO
Imports System.Text
Imports System.Threading

Partial Public MustInherit Class CommandTransport
  Implements IDisposable

#Region "Miembros"
  ''' <summary>
  ''' ReadOnly, so it is set only in a constructor or initializer and stays fixed for the life of
  ''' the transport.
  ''' </summary>
  Private ReadOnly _encoding As Encoding
  Private _thread As Thread
  ''' <summary>
  ''' Protected, so subclasses reach the TicketPrinter client directly.
  ''' </summary>
  Protected Client As TicketPrinter
  Private _running As Boolean
  Private _session As CommandSession
  Private _buffer As List(Of Byte)
  Private _disposed As Boolean
#End Region

  Public MustOverride ReadOnly Property ProtocolName() As String
  ''' <summary>
  ''' Each subclass defines how one command and its string payload are sent; the base class gives no
  ''' behavior here.
  ''' </summary>
  Protected MustOverride Sub SendCommand(ByVal comando As enumComandos, ByVal datos As String)
  ''' <summary>
  ''' Produces the serialized form of one command with its data as a MemoryStream; the format
  ''' depends on the subclass.
  ''' </summary>
  Protected MustOverride Function SerializeCommand(ByVal comando As enumComandos, ByVal datos As String) As MemoryStream

#Region "ENUMERADOS"

  ''' <summary>
  ''' As Byte limits every code to 0–255, and hex literals convert, e.g. &amp;HCA = 202. VB accepts
  ''' duplicate enum values, so a new code must not reuse a number already taken, or two names would
  ''' be indistinguishable once converted to a byte.
  ''' </summary>
  <Serializable>
  Public Enum enumComandos As Byte
#Region "INICIALIZACION Y VERSION"
    ''' <summary>
    ''' At 255 this is the highest Byte and above every other code, the largest of which is 213.
    ''' </summary>
    CmdNoComando = &HFF
    ''' <summary>
    ''' &amp;HCA is 202, which falls among the payment codes (201, 203) rather than with the low
    ''' initialization codes.
    ''' </summary>
    CmdVolverAEstadoInicialCambioEstado = &HCA

    CmdIniObtenerListaGrupos = 1
    CmdIniConsultaConfig = 2

    ''' <summary>
    ''' &amp;H65 is 101, just below the menu codes that start at 102.
    ''' </summary>
    CmdIniVersionAndroidAppCambioEstado = &H65
#End Region

#Region "Ventanas principales"
    CmdPpalConsultaCabeceraProto = 10
    CmdPpalConsultaCabecera = 11
    CmdPpalConsultaDatosEstaticos = 12
    CmdPpalConsultaNombreSalon = 13
    CmdPpalConsultaNombreEmpleado = 14
    CmdPpalListaSalones = 15
    CmdPpalObtenerListaEmpleados = 16
    CmdPpalAsignarMesaCambioEstado = 17
    CmdPpalConsultaDocumentoImpresion = 18
    CmdPpalConsultaEstadoMesas = 19
    ''' <summary>
    ''' 212 lies outside this region's 10–19 block, next to 210, 211 and 213 near the end of the
    ''' enum.
    ''' </summary>
    CmdPpalVentaDirectaCambioEstado = 212

#End Region

#Region "COMMAND COMANDA"
    CmdComandaConsultaCabeceraProto = 20
    CmdComandaConsultaCabecera = 21
    CmdComandaConsultaComandaXML = 22
    CmdComandaConsultaNivelesXML = 23

    CmdComandaAceptarCambioEstado = 24
    CmdComandaPulsarPLU = 25
    CmdComandaComensales = 26
    CmdComandaPagoCambioEstado = 27
    CmdComandaCombinado = 28
    CmdComandaTraspaso = 29
    CmdComandaPrecio = 30
    CmdComandaLineaCambiarUnidades = 31
    CmdComandaLineaIncrementarUnidades = 32
    CmdComandaLineaDecrementarUnidades = 33
    CmdComandaLineaInvita = 34
    CmdComandaLineaPrecio = 35
    CmdComandaLineaBorrar = 36
    CmdComandaLineaTraspaso = 37
    CmdComandaLineaNivel = 38
    CmdComandaLineaEditaCambioEstado = 39
    CmdComandaLineaComentariosCambioEstado = 40
    CmdComandaLineaSuplementoCambioEstado = 41
    CmdComandaLineaCocina = 42
    CmdComandaInvita = 43
    CmdComandaAvisoCocina = 44
    CmdComandaNivel = 45
    CmdComandaSeparacionCambioEstado = 46
    CmdComandaPulsarPLUDirecto = 47
    CmdComandaLineaConsultaDetalle = 48
    CmdComandaSubMesa = 49
    CmdComandaConsultaDocumentoImpresion = 50

#End Region

#Region "Ventana Comentarios"
    CmdComentariosConsultaCabecera = 51
    CmdComentariosConsultaComandaXML = 52

    CmdComentariosAceptarCambioEstado = 54
    CmdComentariosCancelarCambioEstado = 55
    CmdComentariosPulsarPLU = 56


    CmdComentariosLineaCambiarUnidades = 61
    CmdComentariosLineaBorrar = 64

#End Region

#Region "Ventana Hamburguesas"
    CmdFastFoodConsultaFF = 81
    CmdFastFoodConsultaBaseUnica = 82

    CmdFastFoodAceptarCambioEstado = 84
    CmdFastFoodCancelarCambioEstado = 85
    CmdFastFoodPulsarPLUBase = 86

    CmdFastFoodLineaIncrementarUnidades = 92
    CmdFastFoodLineaDecrementarUnidades = 93

    CmdFastFoodLineaBorrar = 94

#End Region

#Region "Ventana Menú"
    CmdMenuConsultaCabecera = 102
    CmdMenuConsultaComandaXML = 103
    CmdMenusConsultaLineaComandaXML = 104
    CmdMenuAceptarCambioEstado = 105
    CmdMenuCancelarCambioEstado = 106
    CmdMenuPulsarPLU = 107

    CmdMenuLineaCambiarUnidades = 111
    CmdMenuLineaIncrementarUnidades = 112
    CmdMenuLineaDecrementarUnidades = 113
    CmdMenuLineaBorrar = 114
    CmdMenuLineaComentarioCambioEstado = 115
    CmdMenuCambiarGrupo = 116

#End Region

#Region "Ventana Sugerencias"
    CmdSugerenciasVolverAEstadoInicialCambioEstado = 120
    CmdSugerenciasConsultaCabecera = 121
    CmdSugerenciasConsultaComandaXML = 122
    CmdSugerenciasConsultaLineaComandaXML = 123
    CmdSugerenciasAceptarCambioEstado = 124
    CmdSugerenciassCancelarCambioEstado = 125

    CmdSugerenciasLineaIncrementarUnidades = 127
    CmdSugerenciasLineaDecrementarUnidades = 128

#End Region

#Region "Ventana Suplementos"

    CmdSuplementosConsultaCabecera = 130
    CmdSuplementosConsultaComandaXML = 132
    CmdSuplementosAceptarCambioEstado = 134
    CmdSuplementosCancelarCambioEstado = 135
    CmdSuplementosPulsarPLU = 136


    CmdSuplementosLineaCambiarUnidades = 141
    CmdSuplementosLineaIncrementarUnidades = 142
    CmdSuplementosLineaDecrementarUnidades = 143
    CmdSuplementosLineaBorrar = 144
    CmdSuplementosLineaComentarioCambioEstado = 145
#End Region

#Region "Ventana de separación"

    CmdSeparacionConsultaCabecera = 150
    CmdSeparacionConsultaLineasComandaOrigenXML = 152
    CmdSeparacionInicializar = 154
    CmdSeparacionGirar = 155
    CmdSeparacionTraspasoAMesa = 156
    CmdSeparacionTicket = 157
    CmdSeparacionAceptarCambioEstado = 158

    CmdSeparacionConsultaDocumentoImpresion = 159

    CmdSeparacionLineaOrigen = 160
    CmdSeparacionLineaDestino = 161

#End Region

#Region "Ventana CLIENTE"
    ''' <summary>
    ''' &amp;HA9 is 169, between the separation codes (up to 161) and the pack codes (from 170).
    ''' </summary>
    CmdComandaCliente = &HA9

#End Region

#Region "Ventana PACK    "

    CmdPackConsultaDefinicion = 170
    CmdPackConsultaDesglose = 171

    CmdPackAceptarCambioEstado = 172
    CmdPackCancelarCambioEstado = 173
    CmdPackPulsarPLU = 174
    CmdPackCambiarGrupo = 175

    CmdPackLineaCambiarUnidades = 180
    CmdPackLineaIncrementarUnidades = 181
    CmdPackLineaDecrementarUnidades = 182
    CmdPackLineaBorrar = 183
    CmdPackLineaSuplementoCambioEstado = 184

#End Region

    CmdComandaPorcionFastFood = 190
    ''' <summary>
    ''' &amp;HBF is 191, right after 190 and before 193.
    ''' </summary>
    CmdComandaOpcionesPago = &HBF
    CmdComandaCierreDocumento = 193
    CmdComandaPropina = 194
    CmdComandaDetalleConsulta = 195
    CmdComandaAsignarCodigoFide = 196
    CmdComandaYLineasConsumicion = 197

#Region "Pago"
    ''' <summary>
    ''' &amp;HC9 is 201; this region then runs 203–209.
    ''' </summary>
    CmdPagosConsultaTodo = &HC9
    CmdPagosAceptarCambioEstado = 203
    CmdPagosAnyadirPago = 205
    CmdPagosEliminarPago = 206
    CmdPagosConsultaVentaPasarelaEnAndroid = 207
    CmdPagosAnyadirPagoODevolucionGestionadoAndroid = 208
    CmdPagosConsultaDevolucionPasarelaEnAndroid = 209
#End Region
    CmdPpalConsultaActivacionPasarelaEnAndroid = 210

    CmdComandaVentaDirectaSalirCambioEstado = 213

    ''' <summary>
    ''' 211 is declared after 213; only the value matters, so declaration order is free.
    ''' </summary>
    CmdPagosConsultaDevolucionPasarelaEnAndroidProto = 211

  End Enum

#End Region

#Region "CLASES INNER"


  ''' <summary>
  ''' One command: its code, a StringBuilder of text data and a one-byte device identifier.
  ''' </summary>
  Public Class CommandFrame
    Private Comando As enumComandos
    Private DatosOStack As StringBuilder
    Private ID_Dispositivo As Byte
  End Class

  ''' <summary>
  ''' Pairs a command frame with a PrinterDriverBase object.
  ''' </summary>
  Public Class CommandSession
    Private Cmd As CommandFrame
    Private ObjCrono As PrinterDriverBase
  End Class


  ''' <summary>
  ''' Byte-backed, with values 0–2 and 10–14; None = 0 is what any unassigned field of this type
  ''' holds.
  ''' </summary>
  Public Enum MessageKind As Byte
    None = 0
    Hello = 1
    Bye = 2
    Data = 10
    Ack = 11
    Nack = 12
    Ping = 13
    Pong = 14
  End Enum

  ''' <summary>
  ''' Success = 0, so an unassigned ResultKind reads as Success rather than Failure.
  ''' </summary>
  Public Enum ResultKind As Integer
    Success = 0
    Failure = 1
  End Enum

#End Region


End Class

Partial Public Class TcpConnection
  Inherits PrinterDriverBase

#Region "Miembros"
  ''' <summary>
  ''' TcpClient socket used for this driver's connection.
  ''' </summary>
  Private QPdispositivo As Net.Sockets.TcpClient

#End Region

End Class
