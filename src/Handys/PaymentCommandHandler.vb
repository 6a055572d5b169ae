''' <summary>
''' Contiene todos los comandos get y send hacia tpv de pagos
''' </summary>
Partial Public Class PaymentCommandHandler
    Inherits CommandTransport

    ''' <summary>
    ''' Builds the reply stream for each payment command: the full payment screen, a sale request
    ''' for the Android gateway, registering an Android gateway payment or refund, and the two
    ''' refund queries. Proto replies are length-prefixed and text replies come from
    ''' ResponseWriter.FromText. A command not listed returns Nothing. If proto serialization
    ''' throws, the exception is swallowed and the Select ends, so the function returns Nothing.
    ''' </summary>
    Protected Overrides Function SerializeCommand(comando As enumComandos, parametros As String) As IO.MemoryStream
        Select Case comando
            ' Refills the shared DatosPagos object with the header, the available payment methods
            ' and the payments already taken, then sends it all as one message.
            Case enumComandos.CmdPagosConsultaTodo

                DatosPagos.InfoCabecera.Descripcion = "Mesa " & GetTableLabel()
                DatosPagos.InfoCabecera.Mesa = Client.TPV.TableNumber.ToString
                ' SubMesa holds the diner count only when it is positive. For example, 0 diners
                ' sends an empty string, not "0".
                DatosPagos.InfoCabecera.SubMesa = If(Client.TPV.CurrentOrder.Cabecera.Comensales > 0, Client.TPV.CurrentOrder.Cabecera.Comensales.ToString, "")
                ' Total and ImportePendiente are sent as text: the amount formatted by
                ' bDecPrecioParaTotal, a space, then the currency text from zMetrologia.
                DatosPagos.InfoCabecera.Total = CapaUtil.zDecimales.bDecPrecioParaTotal(GestorPagos.bGetTotalPedido()) & " " & Perifericos.zMetrologia.Moneda
                ' The tip uses the "0.00" format with the current culture's separator. For
                ' example, 3.5 becomes "3.50".
                DatosPagos.InfoCabecera.Propina = Client.TPV.CurrentOrder.Cabecera.Propina.ToString("0.00")
                DatosPagos.InfoCabecera.ImportePendiente = CapaUtil.zDecimales.bDecPrecioParaTotal(GestorPagos.bGetTotalPendiente()) & " " & Perifericos.zMetrologia.Moneda
                ' Only two states are sent: Finalizado when GestorPagos reports the order as paid,
                ' and NoIniciado otherwise. No in-progress state is produced here.
                DatosPagos.InfoCabecera.EstadoPagoDocumento = If(GestorPagos.bEsPedidoPagado(), ProtoPagos.enumEstadoProgreso.Finalizado, ProtoPagos.enumEstadoProgreso.NoIniciado)

                ' fp is used again below: each payment line's edit permission depends on whether
                ' its method code is still in this table.
                Dim fp = Client.TPV.PaymentMethods
                DatosPagos.FormasDePago.Lineas.Clear()

                Dim tp As ProtoPagos.enumTipoPago
                ' An empty filter keeps every row, and the sort argument orders them by
                ' OrdenEnPantalla. The methods therefore arrive in on-screen order.
                For Each f As CapaDatos.DsParametrosTpv.FormasDePagoRow In fp.Select("", "OrdenEnPantalla")
                    ' Code 1 is always treated as cash, whatever its Tipo_FP. Every other code is
                    ' mapped by its special type.
                    Select Case f.Codigo
                        Case 1 'efectivo
                            tp = ProtoPagos.enumTipoPago.Efectivo

                        Case Else
                            Select Case f.Tipo_FP
                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.TraspasoHotel 'hotel
                                    tp = ProtoPagos.enumTipoPago.Hotel
                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.TraspasoTerminal 'CabinaRemota
                                    tp = ProtoPagos.enumTipoPago.NoEspecificado
                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePago 'tarjetas pasarela
                                    tp = ProtoPagos.enumTipoPago.Pasarela

                                    ' A card gateway method becomes Android-managed only when
                                    ' activation info exists for its code. Otherwise it stays a
                                    ' plain gateway.
                                    If Client.GetInfoActivacionPasarela(f.Codigo) IsNot Nothing Then
                                        tp = ProtoPagos.enumTipoPago.PasarelaGestionadaEnAndroid
                                    End If

                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.EfectivoAuxiliar 'efectivo salon
                                    tp = ProtoPagos.enumTipoPago.Efectivo
                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePagoEnAndroid 'Comanderos
                                    tp = ProtoPagos.enumTipoPago.PasarelaGestionadaEnAndroid
                                    ' Remembers this method's code for the add-payment command,
                                    ' which substitutes it when it receives id 0. If several
                                    ' methods have this type, the last one in display order is
                                    ' kept.
                                    codigoPasarelaEnAndroidPagoSeleccionada = f.Codigo
                                Case Else
                                    tp = ProtoPagos.enumTipoPago.NoEspecificado
                            End Select
                    End Select
                    Dim ff As New ProtoLineasPago.ProtoLineaPago With {
                       .Descripcion1 = f.Descripcion,
                       .Descripcion2 = "",
                       .Id = f.Codigo,
                       .EstadoPago = ProtoPagos.enumEstadoProgreso.NoIniciado,
                       .Importe = "",
                       .Tipo = tp
                   }
                    ' The amount of a hotel transfer method cannot be edited. Every other type
                    ' can.
                    ff.PermisosImporte.Modificar = tp <> ProtoPagos.enumTipoPago.Hotel
                    DatosPagos.FormasDePago.Lineas.Add(ff)
                Next

                ' codigoPagosEnviados is rebuilt on each full query, so it only maps the line ids
                ' of the payments sent in this last message to their IdPago.
                codigoPagosEnviados.Clear()
                DatosPagos.Pagos.Lineas.Clear()
                Dim tpPago As ProtoPagos.enumTipoPago
                ' Select() with no arguments returns every row of the order's payments table.
                For Each rw As DataRow In GestorPagos.bGetTablaPagos().Select()
                    Dim ft = CType(rw, CapaDatos.DsComandas.Comandas_PagosRow)
                    Dim f = Client.TPV.CurrentSession.ObtenerFormaPago(ft.Forma_Pago, True)
                    ' A payment can be edited only if its method is still in the current method
                    ' table and it is not a refund (Devolucion = 0). With the non-short-circuit
                    ' And, both sides are evaluated.
                    Dim per As New ProtoPermisos With {
                        .Modificar = fp.FindByCodigo(f.Codigo) IsNot Nothing And ft.Devolucion = 0
                    }
                    ' anyadir is set to False for hotel and remote-terminal transfers. It is used
                    ' only to forbid deleting those lines.
                    Dim anyadir As Boolean = True
                    Select Case f.Codigo
                        Case 1 'efectivo
                            tpPago = ProtoPagos.enumTipoPago.Efectivo

                        Case Else
                            Select Case f.Tipo_FP
                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.TraspasoHotel 'hotel
                                    tpPago = ProtoPagos.enumTipoPago.Hotel
                                    anyadir = False

                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.TraspasoTerminal 'CabinaRemota
                                    tpPago = ProtoPagos.enumTipoPago.NoEspecificado
                                    anyadir = False
                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePago 'tarjetas pasarela
                                    tpPago = ProtoPagos.enumTipoPago.Pasarela
                                    Dim pas = Client.GetInfoActivacionPasarela(f.Codigo)

                                    ' Payment lines are stricter than the method list. A gateway
                                    ' payment counts as Android-managed only for these three
                                    ' gateway types, not for any activation info.
                                    If pas IsNot Nothing AndAlso (pas.PaymentType = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.DojoPocket OrElse pas.PaymentType = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.GlobalPaymentsAgnostica OrElse pas.PaymentType = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.Honei) Then
                                        tpPago = ProtoPagos.enumTipoPago.PasarelaGestionadaEnAndroid
                                    End If
                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.EfectivoAuxiliar 'efectivo salon
                                    tpPago = ProtoPagos.enumTipoPago.Efectivo
                                Case CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePagoEnAndroid 'Android
                                    tpPago = ProtoPagos.enumTipoPago.PasarelaGestionadaEnAndroid
                                Case Else
                                    tpPago = ProtoPagos.enumTipoPago.NoEspecificado
                            End Select
                    End Select
                    ' Deleting needs the edit permission, and the payment must not be a transfer.
                    ' For example, an editable hotel transfer gets Modificar True and Borrar
                    ' False.
                    per.Borrar = per.Modificar And anyadir
                    Dim ProtoLineaPago As New ProtoLineasPago.ProtoLineaPago With {
                    .Descripcion1 = f.Descripcion,
                    .Descripcion2 = "",
                    .Id = ft.Linea,
                    .EstadoPago = ProtoPagos.enumEstadoProgreso.NoIniciado,
                    .Importe = CapaUtil.zDecimales.bDecPrecioParaTotal(ft.Importe) & " " & Perifericos.zMetrologia.Moneda,
                    .Tipo = tpPago,
                    .PermisosImporte = per
                    }
                    DatosPagos.Pagos.Lineas.Add(ProtoLineaPago)

                    ' The client only sees ft.Linea as the line Id. This map links each line back
                    ' to its IdPago.
                    codigoPagosEnviados.Add(ft.Linea, ft.IdPago)
                Next

                Dim st As New IO.MemoryStream
                Try
                    ' The Base128 length prefix lets the receiver find where the message ends.
                    ' Position is reset so the caller reads from the start of the stream.
                    ProtoBuf.Serializer.SerializeWithLengthPrefix(st, DatosPagos, ProtoBuf.PrefixStyle.Base128)
                    st.Position = 0
                    Return st
                Catch ex As Threading.ThreadAbortException
                Catch ex As Exception
                End Try

            Case enumComandos.CmdPagosConsultaVentaPasarelaEnAndroid
                ' parametros has the form "amount|methodCode". Integer.Parse throws if the code is
                ' missing or not numeric.
                Dim rqpagos = parametros.Split("|")
                Dim idFP As Integer = Integer.Parse(rqpagos(1))

                Dim infoPasarelaEnAndroid = Client.GetInfoActivacionPasarela(idFP)
                Dim pet As ProtoGetTransaccionVentaPasarelaEnAndroid
                If infoPasarelaEnAndroid IsNot Nothing Then
                    Dim import As Decimal = Nothing
                    ' If parsing fails, TryParse leaves import at 0, and the check below then
                    ' replaces it with the pending total.
                    Decimal.TryParse(rqpagos(0), import)

                    ' The amount is clamped to the pending total. For example, with 30 pending, a
                    ' request for 50 or for 0 becomes 30, and a request for 10 stays 10.
                    If import <= 0 Or import > GestorPagos.bGetTotalPendiente() Then
                        import = GestorPagos.bGetTotalPendiente()
                    End If
                    pet = infoPasarelaEnAndroid.GetPeticionTransaccionEnAndroid(import, CapaDatosProcesos.PaymentGatewayManager.Operacion.Venta, Client.TPV.TableNumber.ToString("0"))
                Else
                    ' Without activation info for the code, the reply is still a valid proto, with
                    ' a fixed gateway type and an error text in CadError.
                    pet = New ProtoGetTransaccionVentaPasarelaEnAndroid With {.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.GlobalPayments, .CadError = "Pasarela en android incorrecta"}
                End If
                Client.Log.Activar()
                ' An empty CadError means the request was built correctly. This only decides which
                ' log line is written; the request is serialized either way.
                If pet.CadError.Length = 0 Then
                    Client.Log.AnyadirMensaje($"Recibida petición Pago desatendido  => '{parametros}' Importe: '{pet.ImporteTotalTransaccionCentimos}' ref=> '{pet.ReferenciaGuidDoc}'({pet.ReferenciaDescripcion})")
                Else
                    Client.Log.AnyadirMensaje($"Error en petición Pago desatendido  => '{parametros}' MsgError=> {pet.CadError}")
                End If

                Dim st As New IO.MemoryStream
                Try
                    ProtoBuf.Serializer.SerializeWithLengthPrefix(st, pet, ProtoBuf.PrefixStyle.Base128)
                    st.Position = 0
                    Return st
                Catch ex As Threading.ThreadAbortException
                Catch ex As Exception
                End Try

            Case enumComandos.CmdPagosAnyadirPagoODevolucionGestionadoAndroid
                Client.Log.Activar()
                Client.Log.AnyadirMensaje("Recibida transacción CmdPagosAnyadirPagoODevolucionGestionadoAndroid  => '{0}'", parametros)

                ' Expected format is "methodCode|addPayments|addRefund|transactionData". The limit
                ' of 4 keeps any "|" in the transaction data inside the last field.
                Dim r = parametros.Split({"|"c}, 4)
                Dim idFP As Integer = -1
                ' A method code that is not numeric gets a translated error text and nothing is
                ' recorded.
                If Not Integer.TryParse(r(0), idFP) Then
                    Return ResponseWriter.FromText(Traducs.Traducs.Traduc(22657))
                Else
                    ' Id 0 means "use the Android gateway method remembered during the last full
                    ' payment query". If that query never found one, the field keeps its default
                    ' value.
                    If idFP = 0 Then
                        idFP = codigoPasarelaEnAndroidPagoSeleccionada
                    End If

                    Dim infoPasarelaEnAndroid = Client.GetInfoActivacionPasarela(idFP)
                    Dim fpRow = Client.TPV.CurrentSession.ObtenerFormaPago(idFP, True)
                    Dim AnadirPagos As Boolean
                    Dim AnadirDevolucion As Boolean
                    Dim Trx As CapaDatosProcesos.PaymentGatewayManager.PaymentData
                    If infoPasarelaEnAndroid IsNot Nothing Then

                        ' The same split is repeated here to require all four fields. With fewer
                        ' fields the reply is the translated parameter error.
                        Dim rq = parametros.Split({"|"c}, 4)
                        If rq.Length <> 4 Then
                            Client.Log.AnyadirMensaje("Error en parametros CmdPagosAnyadirPagoODevolucionGestionadoAndroid => '{0}'", parametros)
                            Return ResponseWriter.FromText(Traducs.Traducs.Traduc(22657))
                        End If
                        ' Only the exact text "1" turns a flag on. Any other value, including
                        ' "true", leaves it False.
                        AnadirPagos = rq(1) = "1"
                        AnadirDevolucion = rq(2) = "1"
                        ' The gateway's activation info turns the raw fourth field into a
                        ' transaction. Nothing means it could not be read, and the reply is that
                        ' message followed by "|0".
                        Trx = infoPasarelaEnAndroid.bCreateTransaccionDeRespuestaFromPasarelaEnAndroid(rq(3))
                        If Trx Is Nothing Then
                            Client.Log.AnyadirMensaje("No se ha podido procesar la transacción")
                            Return ResponseWriter.FromText("No se ha podido procesar la transacción" & "|0")
                        Else
                            ' An incomplete transaction is rejected with its own error text, or
                            ' "error" when it has none.
                            If Not Trx.Completed Then
                                Client.Log.AnyadirMensaje("Transacción procesada como Incorrecta " & If(String.IsNullOrEmpty(Trx.ErrorText), "error", Trx.ErrorText))
                                Return ResponseWriter.FromText(If(String.IsNullOrEmpty(Trx.ErrorText), "error", Trx.ErrorText))
                            End If
                        End If

                    Else
                        Client.Log.AnyadirMensaje("Error en parametros CmdPagosAnyadirPagoODevolucionGestionadoAndroid  Vivawallet => '{0}'", parametros)
                        Return ResponseWriter.FromText(Traducs.Traducs.Traduc(22657))
                    End If
                    ' Duplicate check: if a payment whose idPago equals the transaction reference
                    ' already exists, the same transaction is not recorded twice. The reference is
                    ' quoted by zSQL.Cadena before it goes into the DataTable filter.
                    Dim drw = GestorPagos.bGetTablaPagos().Select(String.Format("idPago = {0}", CapaUtil.zSQL.Cadena(Trx.Reference)))
                    If drw.Length > 0 Then
                        Client.Log.AnyadirMensaje(String.Format("Pago '{0}' ya existente linea id = '{1}'", CapaUtil.zSQL.Cadena(Trx.Reference), drw(0)("Linea")))
                        Return ResponseWriter.FromText(Traducs.Traducs.Traduc(22656))
                    Else
                        ' A refund needs pagodevolucionEnAndroid, which only a successful refund
                        ' query sets. So a refund query must come before the refund is added;
                        ' otherwise control falls through to the final error reply.
                        If Trx.Operation = CapaDatosProcesos.PaymentGatewayManager.Operacion.Devolucion Then
                            If Me.pagodevolucionEnAndroid IsNot Nothing Then
                                Client.TPV.bCrearDevolucion(Me.pagodevolucionEnAndroid, Trx, GestorPagos)
                                Client.Log.AnyadirMensaje(String.Format("Realizando Devolucion '{0}'", CapaUtil.zSQL.Cadena(Trx.Reference)))
                                ' Success replies have a blank message field and a paid flag. The
                                ' flag is 1 only when the order is fully paid after a sale; a
                                ' refund always reports 0.
                                Return ResponseWriter.FromText(" |0")
                            End If
                        Else
                            Client.TPV.bAnyadirPagoConTarjetaExterna(Trx, fpRow, AnadirPagos, AnadirDevolucion, GestorPagos)
                            If GestorPagos.bEsPedidoPagado() Then
                                Return ResponseWriter.FromText(" |1")
                            Else
                                Return ResponseWriter.FromText(" |0")
                            End If
                        End If
                    End If


                    ' Reached only when a refund arrives while no payment is selected for refund.
                    Return ResponseWriter.FromText(Traducs.Traducs.Traduc(22657))

                End If

            ' parametros is the payment line number. The reply is "saleId|error", and exactly one
            ' of the two fields is filled.
            Case enumComandos.CmdPagosConsultaDevolucionPasarelaEnAndroid
                Client.Log.AnyadirMensaje($"Recibida petición de devolución con parametros {parametros}")

                Dim err As String = ""
                Dim idVenta As String = ""

                ' The previous selection is cleared first, so a failed query never leaves an older
                ' payment selected for refund.
                pagodevolucionEnAndroid = Nothing
                Dim linea = -1D
                ' The Decimal parse only checks that the text is numeric. The raw text, quoted, is
                ' what goes into the Linea filter.
                If Decimal.TryParse(parametros, linea) Then
                    Dim l = GestorPagos.bGetTablaPagos().Select($"Linea ={CapaUtil.zSQL.Cadena(parametros)}")
                    If l.Length = 0 Then
                        Client.Log.AnyadirMensaje("Pago seleccionado no encontrado")
                        err = Traducs.Traducs.Traduc(22653)
                    Else
                        Dim pago = CType(l(0), CapaDatos.DsComandas.Comandas_PagosRow)
                        ' Only ordinary payments (Devolucion = 0) can be refunded. A line that is
                        ' itself a refund is rejected with the same message as a missing line.
                        If pago.Devolucion <> 0 Then
                            Client.Log.AnyadirMensaje($"Pago seleccionado incorrecto tipo de devolución del pago => '{pago.Devolucion}'")
                            err = Traducs.Traducs.Traduc(22653)
                        Else
                            ' The null-conditional operator turns a missing history entry into
                            ' Nothing. That, or an empty authorization, gives the "not found in
                            ' history" error.
                            idVenta = CapaDatosProcesos.TransactionHistory.bGetMovimientoTefId(pago.IdPago)?.Autorizacion
                            If String.IsNullOrEmpty(idVenta) Then
                                Client.Log.AnyadirMensaje("Movimiento a devolver no encontrado en historial")
                                err = Traducs.Traducs.Traduc(22658)

                            Else
                                pagodevolucionEnAndroid = pago
                                Client.Log.AnyadirMensaje($"obtenidoPago para devolver => '{idVenta}'")
                            End If
                        End If
                    End If
                Else
                    err = Traducs.Traducs.Traduc(4024)
                    Client.Log.AnyadirMensaje($"PARÁMETROS INCORRECTOS '{parametros}'")
                End If
                ' On success this is for example "saleId|" with an empty error. On failure it is
                ' "|translated message".
                Return ResponseWriter.FromText(String.Join("|", idVenta, err))

            ' Same validation as the text refund query, but the reply is a serialized refund
            ' request built by the gateway's own activation info.
            Case enumComandos.CmdPagosConsultaDevolucionPasarelaEnAndroidProto
                Client.Log.AnyadirMensaje($"Recibida petición de devolución Proto con parametros {parametros}")

                Dim OtPetDev As New ProtoGetTransaccionDevolucionPasarelaEnAndroid

                pagodevolucionEnAndroid = Nothing
                Dim linea = -1D
                If Decimal.TryParse(parametros, linea) Then
                    Dim l = GestorPagos.bGetTablaPagos().Select($"Linea ={CapaUtil.zSQL.Cadena(parametros)}")
                    If l.Length = 0 Then
                        Client.Log.AnyadirMensaje("Pago seleccionado no encontrado")
                        OtPetDev.CadError = Traducs.Traducs.Traduc(22653)
                    Else
                        Dim pago = CType(l(0), CapaDatos.DsComandas.Comandas_PagosRow)
                        If pago.Devolucion <> 0 Then
                            Client.Log.AnyadirMensaje($"Pago seleccionado incorrecto tipo de devolución del pago => '{pago.Devolucion}'")
                            OtPetDev.CadError = Traducs.Traducs.Traduc(22653)
                        Else

                            ' The gateway is found from the payment's own method code, not from
                            ' anything in parametros.
                            Dim OtPasarelaEnAndroid = Client.GetInfoActivacionPasarela(pago.Forma_Pago)
                            If OtPasarelaEnAndroid IsNot Nothing Then
                                Dim idVenta As String
                                ' Which history field identifies the original sale depends on the
                                ' gateway type: the authorization, the document reference, the RTS
                                ' id, or the operation for any other type.
                                If OtPasarelaEnAndroid.PaymentType = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.Vivawallet Then
                                    idVenta = CapaDatosProcesos.TransactionHistory.bGetMovimientoTefId(pago.IdPago)?.Autorizacion
                                ElseIf OtPasarelaEnAndroid.PaymentType = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.DojoPocket Then
                                    idVenta = CapaDatosProcesos.TransactionHistory.bGetMovimientoTefId(pago.IdPago)?.ReferenciaDOC
                                ElseIf OtPasarelaEnAndroid.PaymentType = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.Honei Then
                                    idVenta = CapaDatosProcesos.TransactionHistory.bGetMovimientoTefId(pago.IdPago)?.RTSId

                                Else
                                    idVenta = CapaDatosProcesos.TransactionHistory.bGetMovimientoTefId(pago.IdPago)?.Operacion
                                End If
                                If String.IsNullOrEmpty(idVenta) Then
                                    Client.Log.AnyadirMensaje("Movimiento a devolver no encontrado en historial")
                                    OtPetDev.CadError = Traducs.Traducs.Traduc(22658)
                                Else
                                    pagodevolucionEnAndroid = pago
                                    ' The empty request object is replaced by the full refund
                                    ' request: the original payment amount, the table number
                                    ' without decimals, the sale id and the method code.
                                    OtPetDev = OtPasarelaEnAndroid.BuildRefundRequest(pago.Importe, Client.TPV.TableNumber.ToString("0"), idVenta, pago.Forma_Pago)
                                    Client.Log.AnyadirMensaje($"obtenidoPago para devolver => '{idVenta}'")
                                End If
                            Else
                                Client.Log.AnyadirMensaje("Error en parámetros CmdPagosConsultaDevolucionPasarelaEnAndroidProto   => '{0}'", parametros)
                                OtPetDev.CadError = Traducs.Traducs.Traduc(4024)
                            End If
                        End If
                    End If
                Else
                    OtPetDev.CadError = Traducs.Traducs.Traduc(4024)
                    Client.Log.AnyadirMensaje($"PARÁMETROS INCORRECTOS '{parametros}'")
                End If
                ' Sent with the same Base128 length prefix as the other proto replies, even when
                ' only CadError is set.
                Dim st As New IO.MemoryStream
                Try
                    ProtoBuf.Serializer.SerializeWithLengthPrefix(st, OtPetDev, ProtoBuf.PrefixStyle.Base128)
                    st.Position = 0
                    Return st
                Catch ex As Threading.ThreadAbortException
                Catch ex As Exception
                End Try

            ' Commands this handler does not know return Nothing.
            Case Else
                Return Nothing
        End Select
    End Function

End Class
