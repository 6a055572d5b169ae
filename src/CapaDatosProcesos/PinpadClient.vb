' Sends a card sale or refund to a payment terminal over TCP as one fixed-width ASCII frame, reads
' a single reply and parses it by fixed character offsets into the PaymentData held in
' operacionActual. EjecutarOperacion runs the whole path: it logs each stage, raises Started and
' StatusChanged as it goes, and connects with config values or built-in defaults. When the
' terminal authorises the operation, it records the operation in TransactionHistory and may print
' receipts through PaymentTicketPrinter. Every failure returns False, with a translated or fixed
' message in mensajeError. config, impresora and imprimirRecibos are read here but not assigned.
' When imprimirRecibos is True, config must be non-null, because the printing branch reads it
' without a check.
Imports CapaDatosProcesos.PaymentGatewayManager
Imports System.IO
Imports System.Drawing.Printing
Imports System.Net.Sockets
Imports System.Text
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class PinpadClient
    Implements IDisposable

    Const sServer As String = "localhost"
    Public Const DefaultPort As Integer = 8888
    ''' <summary>
    ''' Holds the parsed reply of the latest operation. It is replaced only once a reply passes both
    ''' length checks, so after a connection failure or a short reply it still holds the previous
    ''' operation.
    ''' </summary>
    Private operacionActual As PaymentGatewayManager.PaymentData
    Private oLog As CapaUtil.ILog

    Public Event Started As StartedHandler
    Public Event ActivityChanged As ActivityHandler
    Public Event StatusChanged As StatusHandler
    Private config As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow
    Private impresora As CapaDatos.DsImpresoras.ImpresorasRow
    Private imprimirRecibos As Boolean
    Private enOperacion As Boolean

    Public Property IsEnabled As Boolean

    ''' <summary>
    ''' Returns True only for an authorised operation. The sign of importe is discarded, so
    ''' tipoOperacion alone decides whether the frame says sale or refund.
    ''' </summary>
    Private Function EjecutarOperacion(ByVal total As Decimal,
                         ByVal entregado As Decimal,
                         ByVal fecha As Date,
                         ByVal tipoOperacion As Operacion,
                         ByVal importe As Decimal,
                         ByVal referencia As String,
                         ByVal terminal As String,
                         ByVal operador As String,
                         ByRef mensajeError As String) As Boolean

        oLog.AnyadirMensaje("PAYTEF {0} Imp: {1} Ref: {2}", IIf(tipoOperacion = Operacion.Venta, "Venta", "Devolución"), zDecimales.bDecPrecioParaTotal(importe), referencia)

        RaiseEvent Started()
        RaiseEvent StatusChanged(Traduc(10225))
        Dim cabecera As String = "#EMV01#"
        ' Any Operacion other than Venta or Devolucion leaves a single space, so the frame still
        ' has exactly one character in the type slot.
        Dim tipo As String = " "
        Select Case tipoOperacion
            Case Operacion.Venta
                tipo = "V"
            Case Operacion.Devolucion
                tipo = "D"
        End Select
        ' Cents are truncated, not rounded. For example, importe -12.345 gives Abs 12.345, times
        ' 100 is 1234.5, and Floor gives 1234.
        Dim importeCentimos As Decimal = Math.Floor(Math.Abs(importe) * 100)
        Dim importeTexto As String = zRutinas.Left(importeCentimos.ToString, 10, True)
        referencia = zRutinas.Left(referencia, 84, True)
        terminal = zRutinas.Left(terminal, 10, True)
        operador = zRutinas.Left(operador, 10, True)
        ' Frame order is the 7-character header, the type character, terminal fitted to 10, 134
        ' spaces, amount fitted to 10, reference fitted to 84 and operator fitted to 10.
        Dim trama As String = cabecera & tipo & terminal & New String(" "c, 134) & importeTexto & referencia & operador
        ' Records how far the exchange got, so the Catch can choose the right message and decide
        ' whether the client needs closing.
        Dim paso As Integer = 0
        Dim respuesta As String = ""
        Dim cliente As TcpClient = Nothing
        Try
            paso = 1
            RaiseEvent StatusChanged(Traduc(10226))
            Dim servidor As String = "localhost"
            Dim puerto As Integer = 8888
            ' Seconds. It is multiplied by 1000 below because TcpClient timeouts are in
            ' milliseconds, and 0 means no timeout is set.
            Dim tiempoEspera As Integer = 0
            If config IsNot Nothing Then
                If config.Servidor.Trim <> "" Then
                    servidor = config.Servidor
                End If
                If config.Puerto > 0 Then
                    puerto = config.Puerto
                End If
                If config.TiempoEspera > 0 Then
                    tiempoEspera = config.TiempoEspera
                End If
            End If

            cliente = New TcpClient
            ' With a timeout, both timeouts are set before Connect. Without one, the unconnected
            ' client is discarded, and the constructor overload connects at once with default
            ' timeouts.
            If tiempoEspera > 0 Then
                cliente.SendTimeout = tiempoEspera * 1000
                cliente.ReceiveTimeout = tiempoEspera * 1000
                cliente.Connect(servidor, puerto)
            Else
                cliente.Close()
                cliente = New TcpClient(servidor, puerto)
            End If
            oLog.AnyadirMensaje("PAYTEF Conectado al pinpad: {0}:{1}", servidor, puerto)
            RaiseEvent StatusChanged(Traduc(10227))
            '' Envío
            paso = 2
            Dim datos As Byte() = Encoding.ASCII.GetBytes(trama)
            Dim stream As NetworkStream = cliente.GetStream()
            oLog.AnyadirMensaje("PAYTEF Enviando: {0}", trama)
            RaiseEvent StatusChanged(Traduc(10228))
            stream.Write(datos, 0, datos.Length)

            '' me pongo a leer esperando respuesta
            paso = 3
            oLog.AnyadirMensaje("PAYTEF Esperando respuesta del pinpad")
            RaiseEvent StatusChanged(Traduc(10229))
            ' VB array bounds are inclusive, so this buffer holds 257 bytes. A single Read returns
            ' only what has arrived so far, so a reply split across packets comes back short and
            ' fails the 237 check below.
            datos = New [Byte](256) {}
            Dim bytesLeidos As Int32 = stream.Read(datos, 0, datos.Length)
            respuesta = Encoding.ASCII.GetString(datos, 0, bytesLeidos)
            oLog.AnyadirMensaje("PAYTEF Respuesta recibida: {0}", respuesta)
            RaiseEvent StatusChanged(Traduc(10230))

            paso = 4
            '' Cerramos
            oLog.AnyadirMensaje("PAYTEF Cerrando conexión con pinpad")
            RaiseEvent StatusChanged(Traduc(10231))
            stream.Close()
            cliente.Close()
            RaiseEvent StatusChanged(Traduc(10127))
        Catch ex As Exception
            ' A failure in stage 4 only logs and falls through. The reply was already read, so
            ' parsing continues and the operation can still succeed.
            Select Case paso
                Case 1
                    oLog.AnyadirMensaje("PAYTEF Excepción conectando: {0}", ex.Message)
                    mensajeError = Traduc(10232) & vbNewLine & vbNewLine & ex.Message
                    Return False
                Case 2
                    oLog.AnyadirMensaje("PAYTEF Excepción enviando: {0}", ex.Message)
                    mensajeError = Traduc(10233) & vbNewLine & vbNewLine & ex.Message
                    cliente.Close()
                    Return False
                Case 3
                    oLog.AnyadirMensaje("PAYTEF Excepción recibiendo: {0}", ex.Message)
                    mensajeError = Traduc(10234) & vbNewLine & vbNewLine & ex.Message
                    cliente.Close()
                    Return False
                Case 4
                    oLog.AnyadirMensaje("PAYTEF Excepción cerrando: {0}", ex.Message)
            End Select
        End Try
        RaiseEvent StatusChanged(Traduc(10235))
        ' Also reached when Read returned 0 bytes because the peer closed the connection without
        ' sending anything.
        If String.IsNullOrEmpty(respuesta) Then
            oLog.AnyadirMensaje("PAYTEF Respuesta vacía recibida")
            mensajeError = "SE HA RECIBIDO UNA RESPUESTA VACÍA DEL SISTEMA DE COBRO."
            Return False
        End If
        ' 237 is where the last parsed field ends (offset 217 plus 20 characters), so every
        ' Substring below stays in range.
        If respuesta.Length < 237 Then
            oLog.AnyadirMensaje("PAYTEF Respuesta incompleta recibida")
            mensajeError = "SE HA RECIBIDO UNA RESPUESTA INCOMPLETA DEL SISTEMA DE COBRO."
            Return False
        End If
        '' Exito. Montamos la operación de historial
        operacionActual = New PaymentGatewayManager.PaymentData
        operacionActual.GatewayType = PaymentGatewayManager.TipoPasarela.PayTef
        operacionActual.Operation = tipoOperacion
        ' The reply echoes the operation type at index 7. Only "V" or "D" overrides the requested
        ' tipoOperacion.
        Select Case respuesta.Substring(7, 1).ToUpper
            Case "V"
                operacionActual.Operation = Operacion.Venta
            Case "D"
                operacionActual.Operation = Operacion.Devolucion
        End Select
        ' Fields are read by fixed offset up to character 237. A shorter reply is rejected
        ' above.
        operacionActual.OperationNumber = respuesta.Substring(8, 20).Trim
        Dim fechaTexto As String = respuesta.Substring(38, 8).Trim
        Dim horaTexto As String = respuesta.Substring(46, 4).Trim
        Try
            ' The date is read as day from characters 0-1, month from 2-3 and year from 4-7. The
            ' time is hours from 0-1 and minutes from 2-3.
            operacionActual.OperationDate = New Date(CType(fechaTexto.Substring(4, 4), Integer), CType(fechaTexto.Substring(2, 2), Integer), CType(fechaTexto.Substring(0, 2), Integer),
                                CType(horaTexto.Substring(0, 2), Integer), CType(horaTexto.Substring(2, 2), Integer), 0)
        Catch ex As Exception
            ' A blank, short or impossible date or time falls back to the local current time
            ' rather than failing the operation.
            operacionActual.OperationDate = Now
        End Try
        operacionActual.ResponseCode = respuesta.Substring(50, 1).ToUpper
        operacionActual.ResponseText = respuesta.Substring(51, 10).Trim
        operacionActual.Ticket = respuesta.Substring(61, 10).Trim
        operacionActual.CustomerName = respuesta.Substring(71, 10).Trim
        ' Flag fields are True only for "S", in either case. Any other character counts as False.
        operacionActual.IsOffline = IIf(respuesta.Substring(81, 1).ToUpper = "S", True, False)
        operacionActual.IsManual = IIf(respuesta.Substring(82, 1).ToUpper = "S", True, False)
        ' Amount arrives in cents, so "1234" becomes 12.34. If the text does not parse, TryParse
        ' leaves Amount at 0 and the division is skipped.
        If Decimal.TryParse(respuesta.Substring(91, 10).Trim, operacionActual.Amount) Then operacionActual.Amount /= 100
        operacionActual.ProviderReference = respuesta.Substring(101, 20).Trim
        operacionActual.IsPrinted = IIf(respuesta.Substring(121, 1).ToUpper = "S", True, False)
        operacionActual.Description = respuesta.Substring(122, 50).Trim
        operacionActual.Language = respuesta.Substring(172, 1).ToUpper
        operacionActual.Token = respuesta.Substring(173, 2).Trim
        operacionActual.Signature = respuesta.Substring(175, 1).ToUpper
        operacionActual.EntryMode = respuesta.Substring(176, 1).ToUpper
        operacionActual.OperatorName = respuesta.Substring(177, 20).Trim
        operacionActual.ShopName = respuesta.Substring(197, 20).Trim
        operacionActual.TerminalId = respuesta.Substring(217, 20).Trim
        ' Stores the reference as fitted and sent in the frame, not a value taken from the reply.
        operacionActual.Reference = referencia

        ' A ResponseCode of "D" selects the denial message and any other code selects the generic
        ' failure message. Only "F" also gets the extra note appended below.
        If Not operacionActual.IsFinished Then
            oLog.AnyadirMensaje("PAYTEF Operación {0} {1}", IIf(operacionActual.ResponseCode = "D", "DENEGADA", "FALLIDA"), operacionActual.Description)
            mensajeError = IIf(operacionActual.ResponseCode = "D", Traduc(10236), Traduc(10237))
            If operacionActual.Description.Trim <> "" Then mensajeError &= vbNewLine & vbNewLine & operacionActual.Description.ToUpper
            If operacionActual.ResponseCode = "F" Then
                mensajeError &= vbNewLine & vbNewLine & Traduc(10238)
            End If
            Return False
        End If
        oLog.AnyadirMensaje("PAYTEF Operación AUTORIZADA")

        oLog.AnyadirMensaje("PAYTEF Guardar historial")
        ' History is written only after authorisation, so denied or failed replies leave no record
        ' here.
        TransactionHistory.RegistrarOperacion(total, entregado, fecha, operacionActual)

        '' También cerramos un poco las devoluciones
        If tipoOperacion = Operacion.Devolucion Then TransactionHistory.RegistrarOperacion(referencia)

        ' A sale prints the merchant copy and the customer copy separately, each only when its
        ' config flag equals 1. A refund prints once with soloCliente False unless
        ' NoImprimirTicket is set.
        If imprimirRecibos Then
            '' Hay que imprimir
            If tipoOperacion = Operacion.Venta Then
                If config.PaytefReciboEstablecimiento = 1 Then
                    oLog.AnyadirMensaje("PAYTEF Imprimir recibo establecimiento en operación")
                    ImprimirReciboEstablecimiento(impresora, config, operacionActual)
                End If
                If config.PaytefReciboCliente = 1 Then
                    oLog.AnyadirMensaje("PAYTEF Imprimir recibo cliente en operación")
                    ImprimirRecibo(impresora, config, operacionActual)
                End If
            Else
                If Not config.NoImprimirTicket Then
                    oLog.AnyadirMensaje("PAYTEF Imprimir recibo en operación")
                    RaiseEvent StatusChanged(Traduc(10239))
                    ImprimirRecibo(impresora, config, operacionActual, False)
                End If
            End If
            ' Set whenever imprimirRecibos is True, even when the config flags led to nothing
            ' being printed.
            operacionActual.ReceiptPrinted = True
        End If

        oLog.AnyadirMensaje("PAYTEF {0} correcta", IIf(tipoOperacion = Operacion.Venta, "Venta", "Devolución"))
        Return True
    End Function

    ''' <summary>
    ''' Started carries no data and StatusHandler passes a translated status text for display.
    ''' </summary>
    Public Delegate Sub StartedHandler()
    Public Delegate Sub ActivityHandler(ByVal active As Boolean)
    Public Delegate Sub StatusHandler(ByVal message As String)


    ''' <summary>
    ''' The merchant's copy of the card receipt.
    ''' </summary>
    Private Sub ImprimirReciboEstablecimiento(ByVal impresora As CapaDatos.DsImpresoras.ImpresorasRow, ByVal configuracion As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow, ByVal operacion As PaymentGatewayManager.PaymentData)
        PaymentTicketPrinter.PrintTicket(impresora, configuracion, operacion, False, True)
    End Sub

    ''' <summary>
    ''' The customer's copy of the card receipt, or both copies when soloCliente is False (refunds).
    ''' </summary>
    Private Sub ImprimirRecibo(ByVal impresora As CapaDatos.DsImpresoras.ImpresorasRow, ByVal configuracion As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow, ByVal operacion As PaymentGatewayManager.PaymentData, Optional ByVal soloCliente As Boolean = True)
        ' soloCliente defaults to True, so sale receipts print only the customer copy, while
        ' refunds pass False.
        PaymentTicketPrinter.PrintTicket(impresora, configuracion, operacion, soloCliente)
    End Sub
End Class
