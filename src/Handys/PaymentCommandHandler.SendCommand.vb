' The rest of the handhelds' payment handler: its start on a handheld client, its name, the
' state its queries keep and its commands.
Partial Public Class PaymentCommandHandler

    ''' <summary>The payment screen last sent to the handheld, rebuilt on each full query.</summary>
    Private ReadOnly DatosPagos As New ProtoPagos
    ''' <summary>Each payment line sent and its gateway id (IdPago).</summary>
    Private ReadOnly codigoPagosEnviados As New Dictionary(Of Decimal, String)
    ''' <summary>The handheld-managed method (type 14) a payment with method 0 is booked against.</summary>
    Private codigoPasarelaEnAndroidPagoSeleccionada As Integer
    ''' <summary>The payment a refund query chose to refund.</summary>
    Private pagodevolucionEnAndroid As CapaDatos.DsComandas.Comandas_PagosRow

    ''' <summary>The payments of the order on the engine.</summary>
    Private ReadOnly Property GestorPagos As CapaDatosProcesos.Order2
        Get
            Return Client.TPV.CurrentOrder
        End Get
    End Property

    Public Sub New(ByVal Cliente As TicketPrinter)
        MyBase.New(Cliente)
    End Sub

    Public Overrides ReadOnly Property ProtocolName As String
        Get
            Return "Pagos"
        End Get
    End Property

    ' The payment screen's own commands (adding or deleting a payment by hand) are in no file: the
    ' handheld leaves the screen (back to the order, or home) and any other command resets it.
    Protected Overrides Sub SendCommand(ByVal comando As enumComandos, ByVal datos As String)
        Select Case comando
            Case enumComandos.CmdPagosAceptarCambioEstado
                Client.SetState(New ComandaCommandHandler(Client))
                SendResponse()
            Case enumComandos.CmdVolverAEstadoInicialCambioEstado
                Client.SetState(New HomeScreenAction(Client))
                SendResponse()
            Case Else
                SendReset()
        End Select
    End Sub

End Class
