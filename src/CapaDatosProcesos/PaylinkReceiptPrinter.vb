Partial Public Class PaylinkReceiptPrinter : Implements PaymentBase

    Private payDesk As Perifericos.HAL_CyteviaPayDesk
    Private amount As Decimal 'Para no tener que llamar múltiples veces a GetAmount desde el payDesk
    Private currencyCode As String 'Para no tener que llamar múltiples veces a GetCurrencyCode desde el payDesk

    Private currentPayment As PaymentGatewayManager.PaymentData
    Private previousPayment As PaymentGatewayManager.PaymentData
    Private pendingPayment As PaymentGatewayManager.PaymentData
    Private isProcessing As Boolean
    Private isCancelled As Boolean

    '-- callback para emitir mensajes y progresos del proceso de cobro.
    Private messageEmitter As CapaUtil.IEmisorMensajes

    '-- config de la pasarela asociada
    Private gatewayConfig As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow

    '-- impresora a utilizar para el pago
    Private printer As CapaDatos.DsImpresoras.ImpresorasRow

    '-- procesador del pago
    Private processor As IPaymentGateway
    Private isConfirmed As Boolean
    Private isClosed As Boolean

    Public Property ActiveGateway As IPaymentGateway Implements PaymentBase.bglb

#Region "Impresión y tickets"

    ''' <summary>
    ''' Devuelve y pone el taquito de firma del cliente en los tickets de Visa Paylink
    ''' </summary>
    Public Shared Sub PrintTicket(ByVal pDatosImpresora As CapaDatos.DsImpresoras.ImpresorasRow, ByVal pConfigPasarelaPago As CapaDatos.DsConfigPasarelaPago.Config_VisaPaylinkRow, ByVal pOperacion As PaymentGatewayManager.PaymentData, Optional ByVal pReimpresion As Boolean = False)
        Dim pAux As String
        Dim pMP As Boolean
        Dim pEX As Boolean

        ' Returns without printing anything when the printer row or the gateway config is missing.
        ' pOperacion is not checked here and is read on every copy below.
        If (pDatosImpresora Is Nothing) OrElse (pConfigPasarelaPago Is Nothing) Then Exit Sub

        '-- impresión de todas las vias posibles.
        Dim pImprimirClienteYCCTT As Boolean = True  'es true en el Ticket en el que se imprime firma al cliente y algún dato contable que luego se confronta con el cierre de caja

        ' Copy 1 is printed first with pImprimirClienteYCCTT True, then copy 2 with it False. A
        ' reprint starts at 2, so only the second copy comes out, which is the customer copy for
        ' both sales and refunds.
        Dim pVia As Integer = 1
        'Enviar el cierre en el ticket de establecimiento
        If pReimpresion Then pVia = 2
        For pVia = pVia To 2

            ' The flag is only ever cleared, never set back. This relies on copy 1 always being
            ' printed before copy 2 within the loop.
            If pVia = 2 Then
                pImprimirClienteYCCTT = False
            End If

            ' Each copy gets its own print object, so each copy is started and finished as a
            ' separate document.
            Dim pImp As New CapaUtil.zClsImpresionGeneral(pDatosImpresora)
            pImp.IniciarDocumento()

            pAux = ""

            'si la transacción es un pago contacless, imprimimos el distintivo
            If pOperacion.IsOffline Then
                ' The CONTACTLESS banner depends only on IsOffline. Two blank lines follow to
                ' separate it from the title.
                pAux = pImp.CadenaParaJustificantes("CONTACTLESS", True, True)
                pImp.ActivarExpandida()
                pImp.EscribirTexto(pAux)
                pImp.DesactivarExpandida()

                pImp.EscribirTexto("") 'Para que Contactless y "venta/devolución" se vean de forma separada
                pImp.EscribirTexto("") 'Para que Contactless y "venta/devolución" se vean de forma separada

            End If

            ' The title is the operation name from aocj, in upper case, followed by ACEPTADA,
            ' printed expanded and centred.
            pAux = pImp.CadenaParaJustificantes(String.Format("{0} ACEPTADA", PaymentGatewayManager.aocj(pOperacion.Operation).ToUpper()), True, True)
            pImp.ActivarExpandida()
            pImp.EscribirTexto(pAux)
            pImp.DesactivarExpandida()
            pImp.EscribirTexto("")

            ' Prints the five configurable header lines. A line that is empty after trimming is
            ' skipped entirely and leaves no blank gap. Exp selects expanded print, and Cen is
            ' passed as the third argument, as in the other centred calls.
            For i As Integer = 1 To 5
                pAux = ""
                Select Case i
                    Case 1 : pAux = pConfigPasarelaPago.CabeceraTicketLin1.Trim() : pMP = pConfigPasarelaPago.CabeceraTicketCen1 : pEX = pConfigPasarelaPago.CabeceraTicketExp1
                    Case 2 : pAux = pConfigPasarelaPago.CabeceraTicketLin2.Trim() : pMP = pConfigPasarelaPago.CabeceraTicketCen2 : pEX = pConfigPasarelaPago.CabeceraTicketExp2
                    Case 3 : pAux = pConfigPasarelaPago.CabeceraTicketLin3.Trim() : pMP = pConfigPasarelaPago.CabeceraTicketCen3 : pEX = pConfigPasarelaPago.CabeceraTicketExp3
                    Case 4 : pAux = pConfigPasarelaPago.CabeceraTicketLin4.Trim() : pMP = pConfigPasarelaPago.CabeceraTicketCen4 : pEX = pConfigPasarelaPago.CabeceraTicketExp4
                    Case 5 : pAux = pConfigPasarelaPago.CabeceraTicketLin5.Trim() : pMP = pConfigPasarelaPago.CabeceraTicketCen5 : pEX = pConfigPasarelaPago.CabeceraTicketExp5
                End Select

                If pAux.Trim() <> "" Then
                    pAux = pImp.CadenaParaJustificantes(pAux, pEX, pMP)
                    If pEX Then pImp.ActivarExpandida()
                    pImp.EscribirTexto(pAux)
                    If pEX Then pImp.DesactivarExpandida()
                End If
            Next
            pImp.EscribirTexto("")

            'las dos líneas siguientes son iguales en la salida al primer ticket (establecimiento) como al segundo(cliente)
            pAux = pImp.CadenaParaJustificantes(pOperacion.aods)
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(pOperacion.Invoice)
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(String.Format("Código FUC: {0}", pOperacion.aode))
            pImp.EscribirTexto(pAux)


            pAux = pImp.CadenaParaJustificantes(String.Format("AID: {0}", pOperacion.ShopName))
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(String.Format("     {0}", pOperacion.aodr))
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(String.Format("Tarjeta: {0}", pOperacion.ProviderReference))
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(String.Format("HCP: {0}", pOperacion.OperatorName))
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(String.Format("Num. Trans.: {0}", pOperacion.CustomerName))
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(String.Format("Resp. Aut. (ARC): {0}", pOperacion.Token))
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(String.Format("Autorización: {0}", pOperacion.Ticket))
            pImp.EscribirTexto(pAux)

            pAux = pImp.CadenaParaJustificantes(String.Format("Fecha y hora: {0} {1}", pOperacion.aocs.ToShortDateString(), pOperacion.aocs.ToLongTimeString()))
            pImp.EscribirTexto(pAux)

            'importe
            pImp.EscribirTexto("")
            ' The currency label is the fixed text EUR and is not read from pOperacion. The number
            ' is formatted by bDecPrecioParaTotal.
            pAux = pImp.CadenaParaJustificantes(String.Format("{0} EUR.", CapaUtil.zDecimales.bDecPrecioParaTotal(pOperacion.aocr)), True, True)
            pImp.ActivarExpandida()
            pImp.EscribirTexto(pAux)
            pImp.DesactivarExpandida()

            '-- operaciones con pin, no se pone nada. Operaciones sin pin, se pone línea
            pImp.EscribirTexto("")

            ' Only sales and refunds get a signature or PIN block and a copy label. Any other
            ' operation ends its ticket after the amount.
            If pOperacion.Operation = PaymentGatewayManager.Operacion.Venta Then

                ' For a sale, the signature or PIN block goes on copy 1, which is labelled as the
                ' merchant copy. Copy 2 only carries the customer label.
                If pImprimirClienteYCCTT Then

                    ' S and D get a signature line and P gets the PIN notice. Any other value
                    ' prints neither, but the copy label is still printed.
                    Select Case pOperacion.aodo

                        Case "S", "D"

                            'se pone línea para estampar firma del cliente
                            pAux = "Firma del titular:"
                            pAux = pImp.CadenaParaJustificantes(pAux)
                            pImp.EscribirTexto(pAux) : pImp.EscribirTexto("")
                            pImp.EscribirTexto("")
                            ' Leaves an 8-character margin when the paper is wider than 8 columns,
                            ' e.g. 42 columns gives 34 underscores. At 8 columns or fewer, the
                            ' full width is used.
                            Dim anchoRayas As Integer = CInt(IIf(pImp.AnchoCaracteres > 8, pImp.AnchoCaracteres - 8, pImp.AnchoCaracteres))
                            pAux = New String("_"c, anchoRayas)
                            pAux = pImp.CadenaParaJustificantes(pAux, False, True)
                            pImp.EscribirTexto(pAux) : pImp.EscribirTexto("")

                        Case "P"

                            'Operación con PIN
                            'Firma no necesaria
                            pAux = pImp.CadenaParaJustificantes("Operación con PIN", False, True)
                            pImp.EscribirTexto(pAux)
                            pAux = pImp.CadenaParaJustificantes("Firma no necesaria", False, True)
                            pImp.EscribirTexto(pAux)
                    End Select

                    pAux = "(copia para el establecimiento)"
                    pAux = pImp.CadenaParaJustificantes(pAux, False, True)
                    pImp.EscribirTexto(pAux)
                Else
                    pAux = "(copia para el cliente)"
                    pAux = pImp.CadenaParaJustificantes(pAux, False, True)
                    pImp.EscribirTexto(pAux)
                End If


            ElseIf pOperacion.Operation = PaymentGatewayManager.Operacion.Devolucion Then


                ' For a refund the order is reversed: the signature or PIN block goes on copy 2,
                ' labelled as the customer copy, and copy 1 is the merchant copy without it.
                If Not pImprimirClienteYCCTT Then

                    Select Case pOperacion.aodo

                        Case "S", "D"

                            'se pone línea para estampar firma del cliente
                            pAux = "Firma del titular:"
                            pAux = pImp.CadenaParaJustificantes(pAux)
                            pImp.EscribirTexto(pAux) : pImp.EscribirTexto("")
                            pImp.EscribirTexto("")
                            ' Same margin rule as in the sale branch. Change both together so the
                            ' two signature lines stay the same width.
                            Dim anchoRayas As Integer = CInt(IIf(pImp.AnchoCaracteres > 8, pImp.AnchoCaracteres - 8, pImp.AnchoCaracteres))
                            pAux = New String("_"c, anchoRayas)
                            pAux = pImp.CadenaParaJustificantes(pAux, False, True)
                            pImp.EscribirTexto(pAux) : pImp.EscribirTexto("")

                        Case "P"

                            'Operación con PIN
                            'Firma no necesaria
                            pAux = pImp.CadenaParaJustificantes("Operación con PIN", False, True)
                            pImp.EscribirTexto(pAux)
                            pAux = pImp.CadenaParaJustificantes("Firma no necesaria", False, True)
                            pImp.EscribirTexto(pAux)

                    End Select

                    pAux = "(copia para el cliente)"
                    pAux = pImp.CadenaParaJustificantes(pAux, False, True)
                    pImp.EscribirTexto(pAux)

                Else

                    pAux = "(copia para el establecimiento)"
                    pAux = pImp.CadenaParaJustificantes(pAux, False, True)
                    pImp.EscribirTexto(pAux)

                End If

            End If

            pImp.IniciarDocumento()
            ' Closes this copy before the next pass of the loop opens a new document for the other
            ' copy.
            pImp.FinalizarDocumento(6)

        Next 'pVia

    End Sub


#End Region

    Public ReadOnly Property GatewayType As PaymentGatewayManager.TipoPasarela Implements PaymentBase.bglc

End Class
