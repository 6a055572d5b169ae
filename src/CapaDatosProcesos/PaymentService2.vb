' Starts card payments for an order through one of four gateways (PayTef, Redsys, Ecopaynet,
' MultiSafepay) and refunds or cancels them later. IniciarTransaccion checks the request and card
' data, checks that the amount still fits within the order total, calls the chosen gateway and
' turns its answer into one ResultadoIniciarTransaccion shape. It then saves the order with one
' pending payment that carries the gateway's RequestID, and writes the encrypted parameters to a
' file named from that RequestID. RealizarDevolucion chooses the refund path by gateway type. Both
' methods read the shared fields gestorComandas, gestorFormasPago and cifrador, which must be set
' before either is called.
Imports BrabeRo.WebLink_Comandos_InOut
Imports CapaDatosProcesos.Gestores_Resultados_PasarelasPago
Imports CapaDatosProcesos.PasarelasPago.MultiSafePayWeb.Resultados
Imports CapaDatosProcesos.PayTef.Serializables
Imports CapaDatosProcesos.Tpv.Cobros
Imports CapaUtil

Partial Public Class PaymentService2

#Region "Servicio"

    ''' <summary>
    ''' Encrypts the JSON copy of the payment parameters before IniciarTransaccion writes it to
    ''' disk.
    ''' </summary>
    Private cifrador As IPasswordHasher

#End Region

#Region "Atributos"

    Private rutaOperacion As String

    ''' <summary>
    ''' Reads and saves orders, and records the operation log in IniciarTransaccion's Finally block.
    ''' </summary>
    Private gestorComandas As ReceiptComposer
    ''' <summary>
    ''' Supplies the list of payment methods that the requested IdFormaDePagoBDP is matched against.
    ''' </summary>
    Private gestorFormasPago As ReceiptTemplate
    Private mapeadorArticulos As ArticleOrderMapper
    Private bloqueo As Object

#End Region

#Region "Metodos Publicos"

    ''' <summary>
    ''' Inicia una transaccion de pago en la pasarela indicada y la deja registrada en la comanda
    ''' </summary>
    ''' <param name="pTarjetaCliente">Datos de la tarjeta que se va a usar</param>
    ''' <param name="pParams">Datos de la operacion de pago</param>
    Public Async Function IniciarTransaccion(pTarjetaCliente As CardDetails, pParams As ResultadoDameInformacionAsociada) As Task(Of StartTransactionCommand)
        ' Decides whether Finally calls GuardarRegistro. It becomes False only when the stored
        ' order does not exist or when saving the order returns Cancelado, so validation failures
        ' and exceptions are still recorded.
        Dim inicioTransaccionExitosa As Boolean = True
        Dim logPay As New LogEnDebug
        ' The log file name uses the RequestID already present on the incoming
        ' DatosInicioTransaccion, when there is one.
        Dim logPayIn As New LogEnFichero(zClsAplicacion.Rutas.Logs, "IniciarTransaccionPago", pParams?.DatosInicioTransaccion?.RequestID)

        ' Any exception in here, including a NullReferenceException from an unset field, comes
        ' back as ErrorInterno. Finally runs on every Return, including the early validation
        ' exits.
        Try

            '█ Validamos con el Id de la comanda que puede procesar la comanda
            If (pParams Is Nothing) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorInterno)
            ' A zero or negative amount is rejected with the same code that is used when the
            ' amount exceeds what is still owed.
            If (pParams.Importe <= 0) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.NoProcesaPorUnaComandaEnImporteCero)
            ' Only orders whose state is Aceptada may start a payment.
            If (pParams.IdComanda.Estado <> InterfacesComanda.EnumFiltroEstadoComanda.Aceptada) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ComandaNoAceptada)
            ' Card data is required only for PayTef, because only that branch sends PAN, expiry
            ' and CVV to the gateway. If a card is supplied for any gateway, its three fields must
            ' still be non-empty.
            If (pTarjetaCliente Is Nothing AndAlso pParams.TipoPasarela = EnumPaymentGatewayType.PayTef) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorDatos)
            If (pTarjetaCliente IsNot Nothing) Then
                If (String.IsNullOrEmpty(pTarjetaCliente.PAN)) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorDatos)
                If (String.IsNullOrEmpty(pTarjetaCliente.Expiry)) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorDatos)
                If (String.IsNullOrEmpty(pTarjetaCliente.CVV)) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorDatos)
            End If
            '█ si le damos un Importe, verificamos que lo pendiente del importe no supere el Total de la comanda
            If (pParams.Comanda.TotalComanda - pParams.Comanda.Pagos.Sum(Function(f) f.Importe) < pParams.Importe) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.NoProcesaPorUnaComandaEnImporteCero)

            '█ Verficamos que tenemos una Forma de Pago
            Dim ResultadoFormaPago = gestorFormasPago.ObtenerFormasPago()
            ' A non-zero status from the payment-method lookup is passed through as the step code
            ' through CInt, so the caller receives the lookup's own code.
            If (ResultadoFormaPago.GetStatus() <> 0) Then Return New StartTransactionCommand(CInt(ResultadoFormaPago.GetStatus()))
            ' If no payment method has the requested Id, the result is Cancelado, not a data
            ' error.
            Dim FormaDePago = ResultadoFormaPago.GetData().FirstOrDefault(Function(f) f.Id = pParams.IdFormaDePagoBDP)
            If (FormaDePago Is Nothing) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.Cancelado)

            '█ Verficamos que la comanda aun esta Pendiente por Pagar
            Dim ResultadoComanda = gestorComandas.DameComanda(pParams.IdComanda)
            ' Four order kinds let the payment continue: Correcto, PagadaCompleta, Cerrada and
            ' Bloqueada. Any other code is returned as the step. NoExisteLaComanda also stops
            ' GuardarRegistro from running.
            If (Not (ResultadoComanda.Codigo = MultichannelOrderQuery.MultichannelOrderKind.Correcto OrElse ResultadoComanda.Codigo = MultichannelOrderQuery.MultichannelOrderKind.PagadaCompleta OrElse ResultadoComanda.Codigo = MultichannelOrderQuery.MultichannelOrderKind.Cerrada OrElse ResultadoComanda.Codigo = MultichannelOrderQuery.MultichannelOrderKind.Bloqueada)) Then
                If (ResultadoComanda.Codigo = MultichannelOrderQuery.MultichannelOrderKind.NoExisteLaComanda) Then
                    inicioTransaccionExitosa = False
                End If
                Return New StartTransactionCommand(ResultadoComanda.Codigo)
            End If

            ' This second amount check applies only to Correcto orders. It uses the stored order
            ' rather than the incoming Pagos list, so charges already recorded elsewhere count
            ' against the total.
            If (ResultadoComanda.Codigo = MultichannelOrderQuery.MultichannelOrderKind.Correcto) Then
                Dim cmdPend = ResultadoComanda.ShallowCopy.Comandas(0)
                ' Adds up the charges in the Pendiente or Realizado state. For example, with a
                ' total of 50, stored charges of 30 and a request for 25, 50 - 30 = 20 is less
                ' than 25, so the payment is rejected.
                Dim Pagado As Decimal = cmdPend.DameTotalCobrado(EstadosCobros.Pendiente, EstadosCobros.Realizado)
                If (pParams.Comanda.TotalComanda - Pagado < pParams.Importe) Then
                    Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.NoProcesaPorUnaComandaEnImporteCero)
                End If
            End If

            '█ Iniciamos el Proceso de la pasarela de pago
            Dim rspta As StartTransactionCommand = Nothing
            ' Each branch either returns early or sets rspta. If PayTef or Redsys returns Nothing,
            ' rspta stays Nothing and the check after the Select returns ErrorInterno. Ecopaynet
            ' and MultiSafepay return PasarelaDeUsoNoConfigurada directly.
            Select Case pParams.TipoPasarela
                Case EnumPaymentGatewayType.PayTef
                    '██ Servicio Web PayTef
                    Dim pasa = DameConfiguracionPayTef()
                    If (pasa Is Nothing) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)
                    Dim rPayTef As New HttpApiClient(pasa)

                    ' pTarjetaCliente cannot be Nothing here because of the PayTef check above.
                    ' PayTef gives its own requestID and sessionUUID, and the result is a Direct
                    ' transaction opened with GET and no extra parameters.
                    Dim rTef = Await rPayTef.IniciarTransaccion(pParams.Importe, New PayTef_CardDetails With {.pan = pTarjetaCliente.PAN, .expiry = pTarjetaCliente.Expiry, .cvv = pTarjetaCliente.CVV}, pParams.UrlRetornoCliente_OK, pParams.UrlRetornoTPV, pParams.IsTesting)
                    If (rTef IsNot Nothing) Then
                        rspta = New StartTransactionCommand(New ResultadoIniciarTransaccion With {
                            .RequestID = rTef.requestID,
                            .SessionUUID = rTef.sessionUUID,
                            .TransactionURL = rTef.transactionURL,
                            .PaymentGateway = EnumPaymentGatewayType.PayTef,
                            .TransactionMethod = TransactionMethod.Get,
                            .TransactionType = TransactionType.Direct,
                            .TransactionParameters = New Dictionary(Of String, String)
                        })
                    End If

                Case EnumPaymentGatewayType.Redsys
                    '██ Servicio Web Redsys
                    Dim pasa = DameConfiguracionRedsys()
                    If (pasa Is Nothing) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)
                    Dim rIPass As New MerchantInfo(pasa)

                    ' The Redsys result exposes five texts. FirstText becomes the URL, the second
                    ' to fourth become the form fields to POST, and FifthText becomes the
                    ' RequestID. The SessionUUID is generated locally.
                    Dim rXcontrol = rIPass.IniciarTransaccion(pParams.Importe, pParams.UrlRetornoCliente_OK, pParams.UrlRetornoCliente_KO, pParams.UrlRetornoTPV, pParams.IsTesting)
                    If (rXcontrol IsNot Nothing) Then
                        Dim baddIn As New ResultadoIniciarTransaccion With {
                            .RequestID = rXcontrol.FifthText,
                            .SessionUUID = Guid.NewGuid.ToString(),
                            .TransactionURL = rXcontrol.FirstText,
                            .PaymentGateway = EnumPaymentGatewayType.Redsys,
                            .TransactionMethod = TransactionMethod.Post,
                            .TransactionType = TransactionType.Redirect,
                            .TransactionParameters = New Dictionary(Of String, String) From {
                                {"Ds_MerchantParameters", rXcontrol.SecondText},
                                {"Ds_Signature", rXcontrol.ThirdText},
                                {"Ds_SignatureVersion", rXcontrol.FourthText}
                            }
                        }
                        rspta = New StartTransactionCommand(baddIn)
                    End If

                Case EnumPaymentGatewayType.Ecopaynet
                    '██ Servicio Web Ecopaynet
                    Dim pasa = DameConfiguracionEcopaynet()
                    If (pasa Is Nothing) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)
                    ' The Ecopaynet test flag in the configuration must match the request's
                    ' IsTesting. A mismatch is reported as not configured instead of switching
                    ' environments.
                    If (pasa.Ambiente_Test <> pParams.IsTesting) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)
                    Dim rEconet As New OAuthEndpoints(pasa, pasa.Ambiente_Test)

                    '■ start transaction
                    Dim rEco = Await rEconet.IniciarTransaccion(pParams.Importe, pParams.NombreBeneficiario, pParams.UrlRetornoCliente_OK, pParams.UrlRetornoCliente_KO, pParams.UrlRetornoTPV)
                    If (rEco IsNot Nothing) Then
                        ' An error description from Ecopaynet is also reported as
                        ' PasarelaDeUsoNoConfigurada, so callers cannot tell it apart from a
                        ' missing configuration.
                        If (Not String.IsNullOrEmpty(rEco.PPS_ErrorDescription)) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)

                        '■ inicio normal
                        Dim baddIn As New ResultadoIniciarTransaccion With {
                            .RequestID = rEco.PPS_Reference,
                            .SessionUUID = Guid.NewGuid.ToString(),
                            .TransactionURL = rEco.PPS_PayByLinkURL,
                            .PaymentGateway = EnumPaymentGatewayType.Ecopaynet,
                            .TransactionMethod = TransactionMethod.Get,
                            .TransactionType = TransactionType.Redirect,
                            .TransactionParameters = New Dictionary(Of String, String)
                        }
                        rspta = New StartTransactionCommand(baddIn)
                    Else
                        Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)
                    End If

                Case EnumPaymentGatewayType.MultiSafepay
                    '██ Servicio Web MultiSafe
                    Dim pasa = DameConfiguracionMultiSafepay()
                    If (pasa Is Nothing) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)
                    ' Unlike Ecopaynet, MultiSafepay takes the environment straight from the
                    ' request's IsTesting, with no check against its configuration.
                    Dim rMultiSafe As New RestEndpointClient(pasa, pParams.IsTesting)

                    '■ start transaction
                    Dim rMulti = Await rMultiSafe.IniciarTransaccion(pParams.Importe, pParams.NombreBeneficiario, pParams.UrlRetornoCliente_OK, pParams.UrlRetornoCliente_KO, pParams.UrlRetornoTPV)
                    If (rMulti IsNot Nothing) Then
                        ' Error text in the MultiSafepay response maps to the not-configured code,
                        ' the same as an empty response.
                        If (Not String.IsNullOrEmpty(rMulti.error_info)) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)
                        ' MultiSafepay's order_id becomes the RequestID, which later names the
                        ' payment file and becomes the pending payment's IdPago.
                        rspta = New StartTransactionCommand(New ResultadoIniciarTransaccion With {
                            .RequestID = rMulti.data.order_id,
                            .SessionUUID = rMulti.data.session_id,
                            .TransactionURL = rMulti.data.payment_url,
                            .PaymentGateway = EnumPaymentGatewayType.MultiSafepay,
                            .TransactionMethod = TransactionMethod.Get,
                            .TransactionType = TransactionType.Redirect,
                            .TransactionParameters = New Dictionary(Of String, String)
                        })
                    Else
                        Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaDeUsoNoConfigurada)
                    End If

                Case Else
                    ' A gateway type not handled above returns PasarelaNoEncontrada before
                    ' anything is saved.
                    Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.PasarelaNoEncontrada)
            End Select

            '██ Si por algún motivo no recibo informacion de la Pasarela
            If (rspta Is Nothing) Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorInterno)
            ' A command that is not Correcto is returned as it is, before the order or the file is
            ' touched.
            If (rspta.Codigo <> StartTransactionCommand.StartTransactionStep.Correcto) Then Return rspta

            '██ Una vez todo OK, Guardamos la informacion de la transaccion
            pParams.DatosInicioTransaccion = rspta.ShallowCopy
            ' DatosInicioTransaccion is serialized with pParams below, and its RequestID names
            ' both the payment file and the log file of later runs.
            If pParams.DatosInicioTransaccion Is Nothing Then Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorInterno)

            '█ Debemos de ixverenr nuevamente la comanda para seguir operando dentro de TPV
            pParams.Comanda.Pagos.Clear()
            ' The payments list has just been cleared, so the saved order holds exactly one
            ' pending payment. Its IdPago is the gateway RequestID, which links the order to the
            ' transaction.
            pParams.Comanda.Pagos.Add(New InterfacesComanda.ComandaPago With {
                .Codigo = FormaDePago.Id,
                .Descripcion = FormaDePago.Name,
                .IdPago = pParams.DatosInicioTransaccion.RequestID,
                .Importe = pParams.Importe,
                .Estado = EstadosCobros.Pendiente
            })

            '█ Hacemos un insert para tener la informacion de las pasarelas de Pago
            Dim rIns = gestorComandas.GrabarComanda(pParams.Comanda, Convert.ToInt32(pParams.PerfilPlus), Convert.ToInt32(pParams.Terminal), Convert.ToInt32(pParams.Empleado), pParams.TipoFinalizacion, pParams.SoloValidar, True, pParams.EmailEnvioFactura, False, pParams.DatosFraCli, pParams.LanzarMensajeComandaAceptada, pParams.PagarAntesDeEnviarLaComandaACocina)
            ' A failed save returns its own code as the step. Only Cancelado stops
            ' GuardarRegistro.
            If rIns.Codigo <> FinalizeResult.FinalizeResultCode.Correcto Then
                If (rIns.Codigo = FinalizeResult.FinalizeResultCode.Cancelado) Then inicioTransaccionExitosa = False
                Return New StartTransactionCommand(rIns.Codigo)
            End If

            '█ Persistimos la información en disco
            Dim path As String = DameRutaFicheroPago(pParams.DatosInicioTransaccion.RequestID)
            ' The whole pParams object, including the transaction data set above, is serialized to
            ' JSON and encrypted.
            Dim contenidoFichero As String = cifrador.Encrypt(Newtonsoft.Json.JsonConvert.SerializeObject(pParams))
            Try
                ' The order has already been saved with the pending payment when this runs. A
                ' write failure returns ErrorInterno and does not undo that save.
                IO.File.WriteAllText(path, contenidoFichero)
                ' Returns the original gateway command, not the copy stored in pParams.
                Return rspta
            Catch ex As Exception
                Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorInterno)
            End Try

        Catch ex As Exception
            ' Exceptions thrown while the request is checked or the gateway is called all come
            ' back as ErrorInterno.
            Return New StartTransactionCommand(StartTransactionCommand.StartTransactionStep.ErrorInterno)
        Finally
            '█ guardar Registro
            If inicioTransaccionExitosa AndAlso gestorComandas IsNot Nothing Then
                ' Runs after every exit unless the order was missing or saving was cancelled. A
                ' Nothing gestorComandas is skipped instead of throwing inside Finally.
                gestorComandas.GuardarRegistro()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Usada para realizar un reembolso o una anulacion de un pago en la pasarela
    ''' </summary>
    ''' <param name="pRequestID">El identificador con el que se inicio el pago</param>
    ''' <param name="pImporte">Importe a devolver</param>
    ''' <param name="pTipoPasarela">Pasarela con la que se realizo el pago</param>
    Public Async Function RealizarDevolucion(pRequestID As String, pImporte As Decimal, pTipoPasarela As EnumPaymentGatewayType) As Task(Of RefundCommand)
        '█ Nuestro resultado
        Dim rta As RefundCommand = Nothing

        ' A gateway type not listed here falls through, leaving rta as Nothing, and that Nothing
        ' is returned at the end.
        Select Case pTipoPasarela
            Case EnumPaymentGatewayType.PayTef
                '█ Servicio Web PayTef
                Dim pasa = DameConfiguracionPayTef()
                If (pasa Is Nothing) Then Return New RefundCommand(RefundCommand.RefundStep.PasarelaDeUsoNoConfigurada)
                Dim rPayTef As New HttpApiClient(pasa)
                ' PayTef reports only a Boolean. The amount and RequestID in the result are echoed
                ' from the arguments, not read from the gateway.
                Dim correcto As Boolean = Await rPayTef.RealizarDevolucion(pRequestID, pImporte)
                rta = New RefundCommand(New ResultadoRealizarDevolucion With {
                    .Ammount = pImporte,
                    .PaymentGateway = EnumPaymentGatewayType.PayTef,
                    .RequestID = pRequestID,
                    .Success = correcto
                })

            Case EnumPaymentGatewayType.Redsys
                ' Redsys refunds are not offered and always return NoDisponible.
                Return New RefundCommand(RefundCommand.RefundStep.NoDisponible)

            Case EnumPaymentGatewayType.Ecopaynet
                '█ Servicio Web Ecopaynet
                Dim pasa = DameConfiguracionEcopaynet()
                If (pasa Is Nothing) Then Return New RefundCommand(RefundCommand.RefundStep.PasarelaDeUsoNoConfigurada)
                Dim rEconet As New OAuthEndpoints(pasa, pasa.Ambiente_Test)
                ' The default refund concept contains the RequestID. When remote configuration is
                ' enabled, it is replaced by the business name from the startup configuration.
                Dim concepto As String = "Anulación Cobro " & pRequestID
                If AppConfiguration.UsarConfiguracionRemota() Then
                    Dim publicador As New SyleNexPublisher
                    Dim rConfig = Await publicador.DameConfiguracionArranque()
                    ' Item2 is checked before Item1. A missing configuration gives
                    ' DatosNoEncontrados, while a non-empty Item1 text is treated as a gateway
                    ' error.
                    If (rConfig.Item2 Is Nothing) Then Return New RefundCommand(RefundCommand.RefundStep.DatosNoEncontrados)
                    If (Not String.IsNullOrEmpty(rConfig.Item1)) Then Return New RefundCommand(RefundCommand.RefundStep.ErrorPasarela)
                    concepto = rConfig.Item2.Establecimiento.RazonSocial
                End If

                '■ devolucion de la transaccion
                Dim rDevolucion = Await rEconet.RealizarDevolucion(pRequestID, pImporte, concepto)
                ' Error text means ErrorPasarela. Otherwise Success is True only when CodigoError
                ' is empty, and an empty response returns NoDisponible.
                If (rDevolucion IsNot Nothing) Then
                    If (Not String.IsNullOrEmpty(rDevolucion.MensajeError)) Then Return New RefundCommand(RefundCommand.RefundStep.ErrorPasarela)
                    rta = New RefundCommand(New ResultadoRealizarDevolucion With {
                        .RequestID = pRequestID,
                        .PaymentGateway = EnumPaymentGatewayType.Ecopaynet,
                        .Ammount = pImporte,
                        .Success = String.IsNullOrEmpty(rDevolucion.CodigoError)
                    })
                Else
                    Return New RefundCommand(RefundCommand.RefundStep.NoDisponible)
                End If

            Case EnumPaymentGatewayType.MultiSafepay
                '█ Servicio Web MultiSafe
                Dim pasa = DameConfiguracionMultiSafepay()
                If (pasa Is Nothing) Then Return New RefundCommand(RefundCommand.RefundStep.PasarelaDeUsoNoConfigurada)
                ' The defaults are a concept built from the RequestID and live mode. Remote
                ' configuration can override both, and a missing one gives
                ' ConfiguracionNoEncontrada here, unlike Ecopaynet's DatosNoEncontrados.
                Dim nombreVendedor As String = "Anulación Cobro " & pRequestID
                Dim modoTest As Boolean = False
                If AppConfiguration.UsarConfiguracionRemota() Then
                    Dim publicador As New SyleNexPublisher
                    Dim rConfig = Await publicador.DameConfiguracionArranque()
                    If (rConfig.Item2 Is Nothing) Then Return New RefundCommand(RefundCommand.RefundStep.ConfiguracionNoEncontrada)
                    If (Not String.IsNullOrEmpty(rConfig.Item1)) Then Return New RefundCommand(RefundCommand.RefundStep.ErrorPasarela)
                    nombreVendedor = rConfig.Item2.Establecimiento.RazonSocial
                    modoTest = rConfig.Item2.ModoTestActivado
                End If

                ' Test mode comes from the remote configuration, not from the original payment
                ' request, so with remote configuration off the refund always targets live mode.
                Dim rMultiSafe As New RestEndpointClient(pasa, modoTest)
                Dim cancelado As Boolean = False

                '■ si aun se puede, anulamos el pedido en lugar de devolver
                Dim rInfo = Await rMultiSafe.DameInformacionTransaccion(pRequestID, String.Empty)
                If (rInfo Is Nothing) Then Return New RefundCommand(RefundCommand.RefundStep.DatosNoEncontrados)
                If rInfo.SePuedeCancelar Then
                    Dim rCancel = Await rMultiSafe.CancelarPedido(pRequestID)
                    ' If the cancel call fails or the order cannot be cancelled, cancelado stays
                    ' False and the code falls back to a refund.
                    cancelado = rCancel.success
                End If

                If cancelado Then
                    ' A successful cancellation is reported as a success for the full requested
                    ' amount, with PaymentCancelled set so callers can tell it from a refund.
                    rta = New RefundCommand(New ResultadoRealizarDevolucion With {
                        .Success = True,
                        .Ammount = pImporte,
                        .PaymentGateway = EnumPaymentGatewayType.MultiSafepay,
                        .RequestID = pRequestID,
                        .PaymentCancelled = True
                    })
                Else
                    Dim rDevolucionPasarela = Await rMultiSafe.RealizarDevolucion(pRequestID, pImporte, nombreVendedor)
                    ' Wraps the raw refund response so that its error message and code can be read
                    ' in the same way as Ecopaynet's.
                    Dim rDevolucion As MultiSafePayWeb_RealizarDevolucion = If(rDevolucionPasarela Is Nothing, Nothing, New MultiSafePayWeb_RealizarDevolucion(rDevolucionPasarela))
                    If (rDevolucion IsNot Nothing) Then
                        ' The same rules as Ecopaynet apply: error text means ErrorPasarela, an
                        ' empty CodigoError means success, and no response means NoDisponible.
                        If (Not String.IsNullOrEmpty(rDevolucion.MensajeError)) Then Return New RefundCommand(RefundCommand.RefundStep.ErrorPasarela)
                        rta = New RefundCommand(New ResultadoRealizarDevolucion With {
                            .RequestID = pRequestID,
                            .PaymentGateway = EnumPaymentGatewayType.MultiSafepay,
                            .Ammount = pImporte,
                            .Success = String.IsNullOrEmpty(rDevolucion.CodigoError)
                        })
                    Else
                        Return New RefundCommand(RefundCommand.RefundStep.NoDisponible)
                    End If
                End If

        End Select

        ' This is reached only by the PayTef, Ecopaynet and MultiSafepay paths, and it holds
        ' Nothing for gateway types not handled above.
        Return rta
    End Function

#End Region

End Class
