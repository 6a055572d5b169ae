Imports System.ServiceModel
Imports CapaUtil.CompartidoTPV_Y_MonitorCocina

Namespace ClienteWCFCocina

    ''' <summary>
    ''' Client of the kitchen service (CapaDatosCocina's ICocina contract, served by the kitchen display):
    ''' each call goes through the channel to the endpoint the client was made for.
    ''' </summary>
    Public Class CocinaClient
        Inherits ClientBase(Of CapaDatosCocina.ICocina)
        Implements CapaDatosCocina.ICocina

        ''' <summary>
        ''' Takes the binding and address from the application's configuration file, from the
        ''' endpoint declared for the ICocina contract; WCF throws at construction when it cannot
        ''' pick a single such endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Builds the channel from a binding and address given in code, so the caller can choose at
        ''' run time which kitchen display to reach, without configuration.
        ''' </summary>
        Public Sub New(ByVal binding As Channels.Binding, ByVal remoteAddress As EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Sends the whole order data set with the printer number; the integer the service returns
        ''' comes back unchanged, so its meaning is set by the service.
        ''' </summary>
        Public Function ActualizarComanda(ByVal datos As CapaDatosCocina.DsCocina, ByVal NumImpresora As Integer) As Integer Implements CapaDatosCocina.ICocina.ActualizarComanda
            Return Channel.ActualizarComanda(datos, NumImpresora)
        End Function

        ''' <summary>
        ''' An order is identified by the pair of order number and terminal number, the same pair
        ''' that DameEstadoComanda and DameLineasDelEstado take.
        ''' </summary>
        Public Function BorrarComanda(ByVal numComanda As Integer, ByVal numTerminal As Integer) As Integer Implements CapaDatosCocina.ICocina.BorrarComanda
            Return Channel.BorrarComanda(numComanda, numTerminal)
        End Function

        Public Function Aviso(ByVal Mensaje As String, ByVal numTerminal As Integer, ByVal codEmpleado As Integer, ByVal NombreEmpleado As String) As Integer Implements CapaDatosCocina.ICocina.Aviso
            Return Channel.Aviso(Mensaje, numTerminal, codEmpleado, NombreEmpleado)
        End Function

        ''' <summary>
        ''' Arguments pass through in the order the contract declares them; numComanda and
        ''' numTerminal are both Integer, so swapping them still compiles.
        ''' </summary>
        Public Function AvisoConComandaActiva(ByVal Tipo As Integer, ByVal Mensaje As String, ByVal numTerminal As Integer, ByVal numComanda As Integer, ByVal codEmpleado As Integer, ByVal NombreEmpleado As String, ByVal numMesaTaburete As Integer, ByVal codSalon As Decimal, ByVal nombreSalon As String) As Integer Implements CapaDatosCocina.ICocina.AvisoConComandaActiva
            Return Channel.AvisoConComandaActiva(Tipo, Mensaje, numTerminal, numComanda, codEmpleado, NombreEmpleado, numMesaTaburete, codSalon, nombreSalon)
        End Function

        ''' <summary>
        ''' Returns nothing, so the caller learns of a failure only through an exception raised by
        ''' the channel.
        ''' </summary>
        Public Sub TraspasarLineas(ByVal Info As CapaDatosCocina.ICocina.InfoTrapaso) Implements CapaDatosCocina.ICocina.TraspasarLineas
            Channel.TraspasarLineas(Info)
        End Sub

        Public Function DameEstadoComanda(ByVal numComanda As Integer, ByVal numTerminal As Integer) As CapaDatosCocina.DsEmisionCocina Implements CapaDatosCocina.ICocina.DameEstadoComanda
            Return Channel.DameEstadoComanda(numComanda, numTerminal)
        End Function

        ''' <summary>
        ''' Limits the returned lines to one state of the same enum that SetEstadoLinea writes.
        ''' </summary>
        Public Function DameLineasDelEstado(ByVal numComanda As Integer, ByVal numTerminal As Integer, ByVal estado As EstadosLineaComandaMonitorCocina) As CapaDatosCocina.DsEmisionCocina Implements CapaDatosCocina.ICocina.DameLineasDelEstado
            Return Channel.DameLineasDelEstado(numComanda, numTerminal, estado)
        End Function

        Public Function DameComandas() As CapaDatosCocina.DsEmisionCocina Implements CapaDatosCocina.ICocina.DameComandas
            Return Channel.DameComandas()
        End Function

        ''' <summary>
        ''' A line is addressed by order, terminal, line and menu line numbers; the Short minutes
        ''' value is forwarded as is.
        ''' </summary>
        Public Sub SetEstadoLinea(ByVal numComanda As Integer, ByVal numTerminal As Integer, ByVal numlinea As Integer, ByVal numLineaMenu As Integer, ByVal NuevoEstado As EstadosLineaComandaMonitorCocina, ByVal MinutosDesdeNuevaAPasada As Short) Implements CapaDatosCocina.ICocina.SetEstadoLinea
            Channel.SetEstadoLinea(numComanda, numTerminal, numlinea, numLineaMenu, NuevoEstado, MinutosDesdeNuevaAPasada)
        End Sub

    End Class

End Namespace
