' Handles payment commands from a handheld client and returns either a length-prefixed protobuf
' stream or a reply wrapped by MismaLogica.rms. CmdPagosConsultaTodo rebuilds pgCurrentProto with
' the order header, the configured payment methods and the order's existing payments. While doing
' so it records the code of any type-14 method in IdPasarelaGlobalPaymentEnAndroid and maps each
' payment line to its IdPago. The refund-query commands validate a payment line and keep it in
' pLineaDevueltaOkEnAndroid. CmdPagosAnyadirPagoODevolucionGestionadoAndroid then uses that stored
' row when a refund result arrives, so a refund query must come before it. When id 0 arrives, that
' command also falls back to the remembered gateway code.
Imports System.IO
Imports CapaDatos
Imports CapaUtil
Imports Perifericos

Partial Public Class PaymentCommandHandler
    Inherits CommandHandlerBase

#Region "Pagos"

#Region "Entrada de pagos"
    Protected Overrides Function HandlePaymentCommand(comando As CommandHandlerBase.enumComandos, info As String) As MemoryStream

        Select Case comando
            Case CommandHandlerBase.enumComandos.CmdPagosConsultaTodo

                Dim mTmp As MemoryStream

                pgCurrentProto.InfoCabecera.Descripcion = "Mesa " & NombreMesa()
                pgCurrentProto.InfoCabecera.Mesa = String.Format("{0}", Contexto.TPV.Mesa)
                ' SubMesa is an empty string when sub-tables are off, so the client gets no
                ' sub-table number.
                pgCurrentProto.InfoCabecera.SubMesa = If(Contexto.TPV.SubMesaActivada = True, String.Format("{0}", Contexto.TPV.SubMesaActual), "")
                pgCurrentProto.InfoCabecera.Total = String.Format("{0} {1}",
                                                           zDecimales.bDecPrecioParaTotal(dsComandaActiva.Total()),
                                                           zMetrologia.Moneda)
                pgCurrentProto.InfoCabecera.Propina = String.Format("{0:0.00}", Contexto.TPV.EstadoMesaActual.Propina)
                pgCurrentProto.InfoCabecera.ImportePendiente = String.Format("{0} {1}",
                                                           zDecimales.bDecPrecioParaTotal(dsComandaActiva.ImportePendiente()),
                                                           zMetrologia.Moneda)
                ' Correcto only when PagoCompletadoConRetorno reports the order as fully paid;
                ' every other case is shown as not started.
                pgCurrentProto.InfoCabecera.EstadoPagoDocumento = If(dsComandaActiva.PagoCompletadoConRetorno(), Handys.ProtoPagos.enumEstadoProgreso.Correcto, Handys.ProtoPagos.enumEstadoProgreso.NoIniciado)

                Dim dtFp As DsParametrosTpv.FormasDePagoDataTable
                dtFp = Contexto.TPV.FormasDePago

                pgCurrentProto.FormasDePago.Lineas.Clear()

                ' An empty filter keeps every row; sorting by OrdenEnPantalla makes the method
                ' list follow the on-screen order.
                For Each fdp As DsParametrosTpv.FormasDePagoRow In dtFp.Select("", "OrdenEnPantalla")
                    Dim tFp As Handys.ProtoPagos.enumTipoPago = Nothing
                    ' Code 1 is always cash, whatever its Tipo_FP; for example, code 1 with
                    ' Tipo_FP 8 is still listed as Efectivo.
                    If fdp.Codigo = 1 Then
                        tFp = Handys.ProtoPagos.enumTipoPago.Efectivo
                    Else
                        Select Case fdp.Tipo_FP
                            Case 2
                                tFp = Handys.ProtoPagos.enumTipoPago.Hotel
                            ' Type 7 leaves tFp at the enum's zero value, because Nothing is the
                            ' default for an enum.
                            Case 7

                            Case 8
                                tFp = Handys.ProtoPagos.enumTipoPago.Pasarela

                                ' A plain gateway is promoted to an Android-managed one whenever a
                                ' gateway of any kind is registered for this code.
                                If Contexto.TraerPasarelaEnAndroidConcreta(fdp.Codigo) IsNot Nothing Then
                                    tFp = Handys.ProtoPagos.enumTipoPago.PasarelaGestionadaEnAndroid

                                End If
                            Case 12
                                tFp = Handys.ProtoPagos.enumTipoPago.Efectivo

                            Case 14
                                tFp = Handys.ProtoPagos.enumTipoPago.PasarelaGestionadaEnAndroid
                                ' If several type-14 methods exist, the last one in screen order
                                ' wins; CmdPagosAnyadirPagoODevolucionGestionadoAndroid uses this
                                ' value when it receives id 0.
                                IdPasarelaGlobalPaymentEnAndroid = CInt(fdp.Codigo)
                            Case Else
                                tFp = Handys.ProtoPagos.enumTipoPago.NoEspecificado
                        End Select
                    End If

                    ' In the methods list, Id carries the payment-method code and Importe starts
                    ' empty because nothing has been charged with it yet.
                    Dim lPago As New Handys.ProtoLineasPago.ProtoLineaPago() With
                        {
                            .Descripcion1 = fdp.Descripcion,
                            .Descripcion2 = "",
                            .Id = CType(fdp.Codigo, Integer),
                            .EstadoPago = Handys.ProtoPagos.enumEstadoProgreso.NoIniciado,
                            .Importe = "",
                            .Tipo = tFp}

                    ' Hotel-charge amounts are locked; every other type can be edited.
                    lPago.PermisosImporte.Modificar = (Not tFp = Handys.ProtoPagos.enumTipoPago.[Hotel])
                    pgCurrentProto.FormasDePago.Lineas.Add(lPago)


                Next


                'DICCIONARIO SOLO PARA TRAZABILIDAD MEJOR 
                DiccionarioPagosIdIdPagoEnAndroid.Clear()
                ' Both the payment lines and the line-to-IdPago dictionary are rebuilt from
                ' scratch on each query, so lines deleted since the last query do not linger.
                pgCurrentProto.Pagos.Lineas.Clear()

                For Each r As DataRow In dsComandaActiva.ComandasLineasPagos().Select()
                    Dim rPago As DsComandas.Comandas_PagosRow = CType(r, DsComandas.Comandas_PagosRow)
                    ' Each payment's method is resolved from its Forma_Pago code, so the
                    ' description and type come from the method, not from the payment row.
                    Dim rFormaPago As DsParametrosTpv.FormasDePagoRow = Contexto.TPV.PropiedadesTPV.mod_Datos(rPago.Forma_Pago, True)

                    ' A payment can be modified only while its method is still among the
                    ' terminal's methods and the row is not a refund (Devolucion = 0).
                    Dim lPermisos As New Handys.ProtoPermisos() With {.Modificar = ((dtFp.FindByCodigo(rFormaPago.Codigo) IsNot Nothing) And ((rPago.Devolucion = 0)))}
                    ' Deletion is additionally blocked for hotel (type 2) and type 7 payments.
                    Dim bDevWalletPermitir As Boolean = True
                    Dim tFp As Handys.ProtoPagos.enumTipoPago = Nothing
                    If rFormaPago.Codigo = 1 Then
                        tFp = Handys.ProtoPagos.enumTipoPago.Efectivo
                    Else
                        Select Case rFormaPago.Tipo_FP

                            Case 2
                                tFp = Handys.ProtoPagos.enumTipoPago.[Hotel]
                                bDevWalletPermitir = False
                            Case 7
                                bDevWalletPermitir = False

                            Case 8
                                tFp = Handys.ProtoPagos.enumTipoPago.Pasarela
                                Dim pasarelaGStionadaEnAndroid As PasarelaInfo
                                pasarelaGStionadaEnAndroid = Contexto.TraerPasarelaEnAndroidConcreta(rFormaPago.Codigo)
                                If pasarelaGStionadaEnAndroid IsNot Nothing Then
                                    ' Unlike the methods list, only DojoPocket and
                                    ' GlobalPaymentsAgnostica gateways are promoted here; other
                                    ' Android gateways stay as Pasarela.
                                    If pasarelaGStionadaEnAndroid.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.DojoPocket OrElse pasarelaGStionadaEnAndroid.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.GlobalPaymentsAgnostica Then
                                        tFp = Handys.ProtoPagos.enumTipoPago.PasarelaGestionadaEnAndroid
                                    End If
                                End If

                            Case 12
                                tFp = Handys.ProtoPagos.enumTipoPago.Efectivo
                            Case 14
                                tFp = Handys.ProtoPagos.enumTipoPago.PasarelaGestionadaEnAndroid
                            Case Else
                                tFp = Handys.ProtoPagos.enumTipoPago.NoEspecificado


                        End Select
                    End If
                    ' Borrar needs both flags; for example, a non-refund hotel payment gets
                    ' Modificar True and Borrar False.
                    lPermisos.Borrar = (lPermisos.Modificar And bDevWalletPermitir)
                    Dim lPago As New Handys.ProtoLineasPago.ProtoLineaPago() With
                      {
                          .Descripcion1 = rFormaPago.Descripcion,
                          .Descripcion2 = "",
                           .Id = CType(rPago.Linea, Integer),
                          .EstadoPago = Handys.ProtoPagos.enumEstadoProgreso.NoIniciado,
                          .Importe = String.Format("{0} {1}", zDecimales.bDecPrecioParaTotal(rPago.Importe), zMetrologia.Moneda),
                          .Tipo = tFp,
                          .PermisosImporte = lPermisos
                      }
                    pgCurrentProto.Pagos.Lineas.Add(lPago)
                    DiccionarioPagosIdIdPagoEnAndroid.Add(CType(rPago.Linea, Integer), rPago.IdPago)

                Next
                Dim mm = New MemoryStream()

                Try
                    ' The Base128 length prefix lets the reader take exactly one message off the
                    ' stream; rewinding to position 0 lets the caller read from the start.
                    ProtoBuf.Serializer.SerializeWithLengthPrefix(Of ProtoPagos)(mm, pgCurrentProto, ProtoBuf.PrefixStyle.Base128)
                    mm.Position = 0
                    mTmp = mm
                Catch ext As System.Threading.ThreadAbortException
                Catch ex As Exception
                End Try


                ' If serialization throws, the exception is swallowed, mTmp is never assigned and
                ' Nothing is returned.
                Return mTmp

            Case CommandHandlerBase.enumComandos.CmdPagosConsultaVentaPasarelaEnAndroid
                'comanda_PasarelaEnAndroid|SALIDA_importe_a_cobrar|id_pasarela_android
                Dim info_parametro() As String = info.Split("|"c)
                ' info is "amount|gatewayId"; Integer.Parse throws when the second field is
                ' missing or not an integer.
                Dim idPasarela As Integer = Integer.Parse(info_parametro(1))
                Dim oPasarelaTemp As PasarelaInfo = Contexto.TraerPasarelaEnAndroidConcreta(idPasarela)
                Dim pPasarelaEnAndroid As ProtoGetTransaccionVentaPasarelaEnAndroid
                If oPasarelaTemp IsNot Nothing Then
                    Dim importePedidoAcobrar As Decimal = Nothing
                    ' A failed parse leaves 0, which the clamp below turns into the full pending
                    ' amount.
                    Decimal.TryParse(info_parametro(0), importePedidoAcobrar)
                    ' Requests that are zero, negative or above the pending amount are charged as
                    ' the pending amount; with 30 pending, a request of 50 becomes 30.
                    If importePedidoAcobrar <= 0 Or importePedidoAcobrar > dsComandaActiva.ImportePendiente() Then
                        importePedidoAcobrar = dsComandaActiva.ImportePendiente()
                    End If
                    ' The table number, formatted without decimals, is passed to the gateway
                    ' together with the amount.
                    pPasarelaEnAndroid = oPasarelaTemp.mod_crearTransaccionVentaPasarelaEnAndroid(importePedidoAcobrar, PaymentOperations.Operacion.Venta, Contexto.TPV.Mesa.ToString("0"))
                Else
                    ' An unknown gateway still yields a serialized message, carrying CadError,
                    ' instead of Nothing.
                    pPasarelaEnAndroid = New ProtoGetTransaccionVentaPasarelaEnAndroid With {.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.GlobalPayments, .CadError = "Pasarela en android incorrecta"}
                End If

                Contexto.oHistPasarelas.Activar()
                If pPasarelaEnAndroid.CadError.Length() = 0 Then
                    Contexto.oHistPasarelas.AnyadirMensaje(String.Format("Recibida petición Pago desatendido  => '{0}' Importe: '{1}' ref=> '{2}'({3})", info, pPasarelaEnAndroid.ImporteTotalTransaccionCentimos, pPasarelaEnAndroid.ReferenciaGuidDoc, pPasarelaEnAndroid.ReferenciaDescripcion))
                Else
                    Contexto.oHistPasarelas.AnyadirMensaje(String.Format("Error en petición Pago desatendido  => '{0}' MsgError=> {1}", info, pPasarelaEnAndroid.CadError))

                End If

                Dim mtemp1 = New MemoryStream()
                Try
                    ProtoBuf.Serializer.SerializeWithLengthPrefix(Of ProtoGetTransaccionVentaPasarelaEnAndroid)(mtemp1, pPasarelaEnAndroid, ProtoBuf.PrefixStyle.Base128)
                    mtemp1.Position = 0
                    Return mtemp1

                Catch ext As System.Threading.ThreadAbortException
                Catch ex As Exception
                End Try
                ' Reached only when serialization fails; execution then falls through to Return
                ' Nothing.
                Exit Select


            Case CommandHandlerBase.enumComandos.CmdPagosAnyadirPagoODevolucionGestionadoAndroid


                Contexto.oHistPasarelas.Activar()
                Contexto.oHistPasarelas.AnyadirMensaje("Recibida transacción CmdPagosAnyadirPagoODevolucionGestionadoAndroid  => '{0}'", info)
                Dim IdFdP As Integer = -1
                ' info is "gatewayId|printCustomerTicket|printOrderTicket|payload"; the limit of 4
                ' keeps any '|' inside the payload intact.
                Dim infoResult As String() = info.Split({"|"c}, 4)
                If Not Integer.TryParse(infoResult(0), IdFdP) Then
                    Return MismaLogica.rms(Traducs.Traducs.Traduc(22657))
                End If
                ' Id 0 reuses the type-14 gateway code remembered by the last
                ' CmdPagosConsultaTodo.
                If IdFdP = 0 Then 'si se detectó previamente iba uno en ejecución
                    IdFdP = IdPasarelaGlobalPaymentEnAndroid
                End If
                Dim pEnAndroid As PasarelaInfo = Contexto.TraerPasarelaEnAndroidConcreta(IdFdP)

                Dim imprimirTicketCliente As Boolean
                Dim imprimirTicketComanda As Boolean
                Dim idGuid As PaymentOperations.ResultadoOperacion
                Dim rFormaPago As DsParametrosTpv.FormasDePagoRow = Contexto.TPV.PropiedadesTPV.mod_Datos(IdFdP, True)
                If Not pEnAndroid Is Nothing Then
                    Dim infoTemp = info.Split({"|"c}, 4)
                    ' Exactly four fields are required; "5|1|0" is rejected with message 22657.
                    If infoTemp.Length <> 4 Then
                        Contexto.oHistPasarelas.AnyadirMensaje("Error en parametros CmdPagosAnyadirPagoODevolucionGestionadoAndroid => '{0}'", info)
                        Return MismaLogica.rms(Traducs.Traducs.Traduc(22657))
                    End If
                    ' Only "1" turns printing on; any other value leaves it off.
                    imprimirTicketCliente = infoTemp(1) = "1"
                    imprimirTicketComanda = infoTemp(2) = "1"
                    ' The gateway turns the payload into a result; Nothing gives the reply
                    ' "...|0", and a result that is not OK returns its error text, or "error" when
                    ' that text is empty.
                    idGuid = pEnAndroid.ProcesarAnyadirPagoODevolucionGestionadoAndroid(infoTemp(3))
                    If idGuid Is Nothing Then
                        Contexto.oHistPasarelas.AnyadirMensaje("No se ha podido procesar la transacción")
                        Return MismaLogica.rms("No se ha podido procesar la transacción|0")
                    End If
                    If Not idGuid.TransaccionOK Then
                        Contexto.oHistPasarelas.AnyadirMensaje("Transacción procesada como Incorrecta " & If(String.IsNullOrEmpty(idGuid.MensajeError), "error", idGuid.MensajeError))
                        Return MismaLogica.rms(If(String.IsNullOrEmpty(idGuid.MensajeError), "error", idGuid.MensajeError))
                    End If
                Else
                    Contexto.oHistPasarelas.AnyadirMensaje("Error en parametros CmdPagosAnyadirPagoODevolucionGestionadoAndroid  Vivawallet => '{0}'", info)
                    Return MismaLogica.rms(Traducs.Traducs.Traduc(22657))
                End If

                ' Looks for a payment whose IdPago equals the transaction id, so the same
                ' transaction is never recorded twice.
                Dim rPagos As DataRow() = dsComandaActiva.ComandasLineasPagos().Select($"idPago = {CapaUtil.zSQL.Cadena(idGuid.IdTransaccion)}")
                If rPagos.Length > 0 Then
                    Contexto.oHistPasarelas.AnyadirMensaje($"Pago '{CapaUtil.zSQL.Cadena(idGuid.IdTransaccion)}' ya existente linea id = '{rPagos(0)("Linea")}'")
                    Return MismaLogica.rms(Traducs.Traducs.Traduc(22656))
                End If

                ' Refunds need the row validated by a previous refund query; without it the reply
                ' is message 22657.
                If idGuid.TipoOperacion = PaymentOperations.Operacion.Devolucion Then
                    If pLineaDevueltaOkEnAndroid Is Nothing Then
                        Return MismaLogica.rms(Traducs.Traducs.Traduc(22657))
                    End If
                    Contexto.TPV.LanzarDevolucionPasarela(pLineaDevueltaOkEnAndroid, idGuid, dsComandaActiva)
                    Contexto.oHistPasarelas.AnyadirMensaje($"Realizando Devolucion '{CapaUtil.zSQL.Cadena(idGuid.IdTransaccion)}'")

                    ' The second reply field is 0 after a refund; after a sale it is 1 only when
                    ' TieneFormasPago reports payments on the order.
                    Return MismaLogica.rms($" |0")
                Else
                    Contexto.TPV.LanzarVentaPasarela(idGuid, rFormaPago, imprimirTicketCliente, imprimirTicketComanda, dsComandaActiva)
                    If dsComandaActiva.TieneFormasPago() Then
                        Return MismaLogica.rms($" |1")
                    Else
                        Return MismaLogica.rms($" |0")

                    End If
                End If


            ' info is a payment Linea; the reply is "reference|error", with exactly one of the two
            ' fields filled.
            Case CommandHandlerBase.enumComandos.CmdPagosConsultaDevolucionPasarelaEnAndroid

                Contexto.oHistPasarelas.AnyadirMensaje($"Recibida petición de devolución con parametros {info}")
                Dim cadIdGomo As String = ""
                Dim cadErr As String = ""
                ' Cleared first, so that a failed validation never leaves an older row to be
                ' refunded.
                pLineaDevueltaOkEnAndroid = Nothing
                Dim lineaID As Decimal = -1
                If Decimal.TryParse(info, lineaID) Then

                    ' TryParse has already ensured info is numeric before it goes into the filter.
                    Dim results2 As DataRow() = dsComandaActiva.ComandasLineasPagos().Select($"Linea ={CapaUtil.zSQL.Cadena(info)}")
                    If results2.Length = 0 Then
                        Contexto.oHistPasarelas.AnyadirMensaje("Pago seleccionado no encontrado")
                        cadErr = Traducs.Traducs.Traduc(22653)

                    Else
                        Dim pagoCurrent As DsComandas.Comandas_PagosRow = CType(results2(0), DsComandas.Comandas_PagosRow)
                        ' Refund rows themselves (Devolucion other than 0) cannot be refunded.
                        If pagoCurrent.Devolucion <> 0 Then
                            Contexto.oHistPasarelas.AnyadirMensaje($"Pago seleccionado incorrecto tipo de devolución del pago => '{pagoCurrent.Devolucion}'")
                            cadErr = Traducs.Traducs.Traduc(22653)

                        Else
                            ' The null-conditional gives Nothing when the history has no record
                            ' for the root IdPago, and that becomes error 22658.
                            cadIdGomo = HistoryService.TraerPagoDesdeIdPagoRaiz(pagoCurrent.IdPago)?.Autorizacion
                            If String.IsNullOrEmpty(cadIdGomo) Then
                                Contexto.oHistPasarelas.AnyadirMensaje("Movimiento a devolver no encontrado en historial")
                                cadErr = Traducs.Traducs.Traduc(22658)
                            Else

                                'Se validó correctamente el pago a devolver
                                pLineaDevueltaOkEnAndroid = pagoCurrent
                                Contexto.oHistPasarelas.AnyadirMensaje(String.Format("obtenidoPago para devolver => '{0}'", cadIdGomo))

                            End If
                        End If

                    End If

                Else
                    cadErr = Traducs.Traducs.Traduc(4024)
                    Contexto.oHistPasarelas.AnyadirMensaje($"PARÁMETROS INCORRECTOS '{info}'")
                End If
                Return MismaLogica.rms(String.Join("|", {cadIdGomo, cadErr}))
            Case CommandHandlerBase.enumComandos.CmdPagosConsultaDevolucionPasarelaEnAndroidProto

                Contexto.oHistPasarelas.AnyadirMensaje($"Recibida petición de devolución Proto con parametros {info}")
                Dim devProto = New ProtoGetTransaccionDevolucionPasarelaEnAndroid()
                ' Same validation as the plain query, but the reply is a protobuf message and the
                ' reference field depends on the gateway type.
                pLineaDevueltaOkEnAndroid = Nothing
                Dim lineaID As Decimal = -1
                If Decimal.TryParse(info, lineaID) Then

                    Dim results2 As DataRow() = dsComandaActiva.ComandasLineasPagos().Select($"Linea ={CapaUtil.zSQL.Cadena(info)}")
                    If results2.Length = 0 Then
                        Contexto.oHistPasarelas.AnyadirMensaje("Pago seleccionado no encontrado")
                        devProto.CadError = Traducs.Traducs.Traduc(22653)

                    Else
                        Dim pagoCurrent As DsComandas.Comandas_PagosRow = CType(results2(0), DsComandas.Comandas_PagosRow)
                        If pagoCurrent.Devolucion <> 0 Then
                            Contexto.oHistPasarelas.AnyadirMensaje($"Pago seleccionado incorrecto tipo de devolución del pago => '{pagoCurrent.Devolucion}'")
                            devProto.CadError = Traducs.Traducs.Traduc(22653)

                        Else
                            ' The gateway is looked up by the payment's own method code, not by a
                            ' code sent from the client.
                            Dim pTPvawallet As PasarelaInfo = Contexto.TraerPasarelaEnAndroidConcreta(pagoCurrent.Forma_Pago)
                            If pTPvawallet IsNot Nothing Then
                                Dim cadIdGomo As String
                                ' Vivawallet uses Autorizacion, DojoPocket uses ReferenciaDOC and
                                ' every other type uses Operacion as the reference to refund.
                                If pTPvawallet.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.Vivawallet Then
                                    cadIdGomo = HistoryService.TraerPagoDesdeIdPagoRaiz(pagoCurrent.IdPago)?.Autorizacion

                                ElseIf pTPvawallet.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.DojoPocket Then
                                    cadIdGomo = HistoryService.TraerPagoDesdeIdPagoRaiz(pagoCurrent.IdPago)?.ReferenciaDOC
                                Else

                                    cadIdGomo = HistoryService.TraerPagoDesdeIdPagoRaiz(pagoCurrent.IdPago)?.Operacion
                                End If
                                If String.IsNullOrEmpty(cadIdGomo) Then
                                    Contexto.oHistPasarelas.AnyadirMensaje("Movimiento a devolver no encontrado en historial")
                                    devProto.CadError = Traducs.Traducs.Traduc(22658)
                                Else

                                    'Se validó correctamente el pago a devolver
                                    pLineaDevueltaOkEnAndroid = pagoCurrent
                                    ' Replaces the error-only message with the gateway's refund
                                    ' request for the payment's full Importe.
                                    devProto = pTPvawallet.mod_crearTransaccionDevolucionPasarelaEnAndroid(pagoCurrent.Importe, Contexto.TPV.Mesa.ToString("0"), cadIdGomo, pagoCurrent.Forma_Pago)
                                    Contexto.oHistPasarelas.AnyadirMensaje(String.Format("obtenidoPago para devolver => '{0}'", cadIdGomo))
                                End If
                            Else
                                Contexto.oHistPasarelas.AnyadirMensaje("Error en parámetros CmdPagosConsultaDevolucionPasarelaEnAndroidProto   => '{0}'", info)
                                devProto.CadError = Traducs.Traducs.Traduc(4024)
                            End If
                        End If

                    End If


                Else
                    devProto.CadError = Traducs.Traducs.Traduc(4024)
                    Contexto.oHistPasarelas.AnyadirMensaje($"PARÁMETROS INCORRECTOS '{info}'")
                End If

                Dim mtemp1 = New MemoryStream()
                Try
                    ProtoBuf.Serializer.SerializeWithLengthPrefix(Of ProtoGetTransaccionDevolucionPasarelaEnAndroid)(mtemp1, devProto, ProtoBuf.PrefixStyle.Base128)
                    mtemp1.Position = 0
                    Return mtemp1

                Catch ext As System.Threading.ThreadAbortException
                Catch ex As Exception
                End Try
                Exit Select

            ' Unrecognised commands, and the failed serializations above, all end in Return
            ' Nothing.
            Case Else

        End Select
        Return Nothing

    End Function


#End Region


#End Region

End Class
