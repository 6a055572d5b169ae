Partial Public Class PaymentDistributor

    ''' <summary>
    ''' Set by the caller before CalculatePayments runs; the method reads its session, ticket,
    ''' dialogs and pending charge or order without null checks.
    ''' </summary>
    Public Context As PaymentRequest
    Private _formasPago As Dictionary(Of Decimal, IPaymentContext)

    Private _total As Decimal
    Private _pagado As Decimal
    Private _pendiente As Decimal
    Private _cambio As Decimal
    Private _redondeo As Decimal

    Private _inicializado As Boolean
    Private _pagoGeneralRealizado As Boolean

    ''' <summary>
    ''' The amounts of the sale being paid: its total, what is paid so far, what is left and the
    ''' change to give.
    ''' </summary>
    Public Function ImporteTotal() As Decimal
        Return _total
    End Function

    Public Function ImportePagado() As Decimal
        Return _pagado
    End Function

    Public Function ImportePendiente() As Decimal
        Return _pendiente
    End Function

    Public ReadOnly Property ChangeDue As Decimal
        Get
            Return _cambio
        End Get
    End Property

    ''' <summary>
    ''' Returns the lines for one method id and amount. Every refusal comes back as a single unpaid
    ''' line with the method id in Amount, the amount in Discount and the message in Code; an empty
    ''' Code carries no message.
    ''' </summary>
    Public Function CalculatePayments(formaPago As Decimal, importe As Decimal) As List(Of PaymentLine)

        Try

            ' Order matters: a zero total or method id 0 forces the amount to zero, and the next
            ' step turns zero into the whole pending amount.
            If ImporteTotal() = Decimal.Zero Then importe = Decimal.Zero

            If formaPago = Decimal.Zero Then importe = Decimal.Zero

            If importe = Decimal.Zero Then importe = ImportePendiente()

            ' A general payment with nothing pending, or on a signed ticket, is not split; the
            ' caller gets one unpaid line back.
            If IsGeneralPayment() AndAlso ImportePendiente() = Decimal.Zero Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = ""}}
            End If

            If Context.IsSigned AndAlso IsGeneralPayment() Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = ""}}
            End If

            Dim lFormaPago As IPaymentContext = FindPaymentForm(formaPago)
            If lFormaPago Is Nothing Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(22126)}}
            End If

            ' An empty gateway name means the method has no gateway; every gateway rule below
            ' depends on it.
            Dim lPasarela As String = Context._session.GetGateway(Context._ticket.GetSerializedPayment(formaPago))
            Dim lTienePasarela As Boolean = (lPasarela <> "")

            Dim lIdPadre As Decimal = lFormaPago.Tendered 'IdFormaPago

            ' When Tendered names another method, that parent must exist, and only a deferred
            ' parent takes over the split. Its lines are relabelled to formaPago further down.
            If lIdPadre <> formaPago Then
                Dim Pf_Padre As IPaymentContext = FindPaymentForm(lIdPadre)
                If Pf_Padre Is Nothing Then
                    Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(22126)}}
                End If
                If Pf_Padre.IsDeferred Then
                    lFormaPago = Pf_Padre
                End If
            End If

            If Not ValidateAmount(lFormaPago.Total, lFormaPago.Currency, importe, importe) Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = ""}}
            End If

            '*************************************************************************************

            If Context.IsPrinted Then
                ' Once the ticket is printed, gateway methods and taxable methods are refused.
                If lTienePasarela Then
                    Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(21932)}}
                End If
            End If

            If Context.IsPrinted AndAlso lFormaPago.IsTaxable Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(21936)}}
            End If

            If lFormaPago.IsTaxable Then
                ' Zero means no exclusive method is set; otherwise a taxable method must be that
                ' one.
                Dim lExclusiva As Decimal = ExclusivePaymentForm()
                If lExclusiva <> Decimal.Zero AndAlso lExclusiva <> lFormaPago.Total Then
                    Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(16194)}}
                End If
            End If

            ' A pending charge or order fixes the gateway, so a method on a different gateway is
            ' refused.
            If Context.PendingCharge IsNot Nothing Then
                Dim lPasarelaCobro As String = SelectedGateway()
                If IsGeneralPayment() AndAlso lPasarelaCobro = "" Then
                    If lTienePasarela Then
                        Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(22120)}}
                    End If
                End If

                If lPasarelaCobro <> "" AndAlso lPasarela <> lPasarelaCobro Then
                    Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(22121)}}
                End If
            ElseIf Context.PendingOrder IsNot Nothing Then
                Dim lPasarelaPedido As String = SelectedGateway()
                If lTienePasarela AndAlso lPasarelaPedido <> "" Then
                    If lPasarela <> lPasarelaPedido Then
                        Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(22122)}}
                    End If
                End If
            End If

            ' Financed payments cannot be mixed, whichever comes first: the financed one after
            ' others, or another after the financed one.
            If (lFormaPago.SpecialType = CapaUtil.ModTiposTpv.TiposFPEspeciales.Pago_Financiado AndAlso HasOtherPayments()) OrElse (lFormaPago.SpecialType <> CapaUtil.ModTiposTpv.TiposFPEspeciales.Pago_Financiado AndAlso HasPaymentOfType(CapaUtil.ModTiposTpv.TiposFPEspeciales.Pago_Financiado)) Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(22123)}}
            End If

            'PAGOS MIXTOS NO ALLOWED CON OBRAVEL

            If (lFormaPago.SpecialType = CapaUtil.ModTiposTpv.TiposFPEspeciales.Pago_TarjetaCorteIngles AndAlso HasOtherPayments()) OrElse (lFormaPago.SpecialType <> CapaUtil.ModTiposTpv.TiposFPEspeciales.Pago_TarjetaCorteIngles AndAlso HasPaymentOfType(CapaUtil.ModTiposTpv.TiposFPEspeciales.Pago_TarjetaCorteIngles)) Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = "NO ES POSIBLE PAGAR CON MÁS DE UNA FORMA DE PAGO SI UNA ES CON UN TERMINAL DE EL CORTE INGLÉS."}}
            End If
            ' Ticket mode needs a positive amount and Abono a negative one; zero fails both.
            If lFormaPago.Mode = IPaymentContext.PaymentMode.Ticket AndAlso importe <= Decimal.Zero Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(22124)}}
            End If
            If lFormaPago.Mode = IPaymentContext.PaymentMode.Abono AndAlso importe >= Decimal.Zero Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(22125)}}
            End If

            ' A zero or negative amount on a ticket with a positive total is refused unless
            ' configured, except for Vale_Compra.
            If ImporteTotal() > Decimal.Zero AndAlso importe <= Decimal.Zero AndAlso Not AppConfiguration.AllowZeroPayment() AndAlso Not lFormaPago.SpecialType = CapaUtil.ModTiposTpv.TiposFPEspeciales.ValeRecibido Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = Traducs.Traducs.Traduc(13771)}}
            End If

            ' Declining the confirmation returns an unpaid line with no message.
            If Not String.IsNullOrEmpty(lFormaPago.Reference) AndAlso Not Context._dialogs.AskConfirmation(lFormaPago.Reference) Then
                Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = ""}}
            End If

            '************************************************************************************
            'Apuntamos el pago en las formas de pago seleccionadas,
            'por prioridades según el precio a pagar

            Dim lImporte As Decimal

            ' Gateway methods charge at least the total: amount 20 with total 50 becomes 50.
            If lTienePasarela Then
                importe = Math.Max(importe, ImporteTotal())
            End If

            lImporte = importe

            Dim lImporteAPagar As Decimal

            ' lImporte keeps the tendered amount while lImporteAPagar is capped at pending:
            ' tendered 50 with 30 pending pays 30, and both values reach the method.
            If importe > ImportePendiente() Then
                'No se puede pagar más del precio total
                lImporteAPagar = ImportePendiente()
            Else
                lImporteAPagar = lImporte
            End If

            Dim lListaRet As List(Of PaymentLine)
            ' A non-positive amount on the same method as DocumentPayment is a refund. It must
            ' equal the original in absolute value: -25 against 25 passes, -20 against 25 is
            ' refused.
            If ((Context.DocumentPayment Is Nothing) OrElse (lFormaPago.Total <> Context.DocumentPayment.Forma_Pago) OrElse (lImporteAPagar > Decimal.Zero)) Then
                lListaRet = lFormaPago.QueryCharges(lImporteAPagar, lImporte, ImportePendiente())
            Else
                'Es devolucion
                If Math.Abs(lImporteAPagar) <> Math.Abs(Context.DocumentPayment.Importe_Pago) Then
                    Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = lImporteAPagar, .IsPaid = False, .Code = String.Format("EL IMPORTE A DEVOLVER ({0}) NO COINCIDE CON EL IMPORTE DEL COBRO ({1})", CapaUtil.zDecimales.FPrecioParaTotal(Math.Abs(lImporteAPagar)), CapaUtil.zDecimales.FPrecioParaTotal(Math.Abs(Context.DocumentPayment.Importe_Pago)))}}
                End If
                ' The refund is queried with the positive amount plus the original payment id and
                ' meta info.
                lListaRet = lFormaPago.QueryCardPayments(Math.Abs(lImporteAPagar), Context.DocumentPayment.IdPago, Context.DocumentPayment.MetaInfo)
            End If

            ' Lines produced by the deferred parent carry its id; they are renamed to the method
            ' actually chosen.
            If lIdPadre <> formaPago AndAlso lFormaPago.IsDeferred Then
                For Each lLinea As PaymentLine In lListaRet
                    If lLinea.Amount = lIdPadre Then
                        lLinea.Amount = formaPago
                    End If
                Next
            End If

            '************************************************************************************
            'Forzamos a que se abra el cajón previamente al pago
            If lListaRet.Count > 0 AndAlso lListaRet(0).IsPaid AndAlso lFormaPago.IsRefund AndAlso Not Context._ticket.TerminalSettings.AbrirCajonDespuesDeCerrar Then
                ' The drawer opens before the lines are applied, only for a paid first line on an
                ' IsRefund method when the terminal does not open it after closing. With store
                ' attendance it stays shut on a zero total.
                If Not AppConfig.SessionSettings.StoreAttendance OrElse ImporteTotal() <> Decimal.Zero Then
                    OpenDrawer(lImporteAPagar, lFormaPago.IsCredit)
                End If
            End If

            ApplyPayments(lListaRet)

            ' The general payment flag is set only after the lines are applied, so a refusal or
            ' exception leaves it unchanged.
            If formaPago = Decimal.Zero Then
                _pagoGeneralRealizado = True
            End If

            Return lListaRet

        Catch ex As Exception
            ' Errors come back as an unpaid line carrying the exception message instead of
            ' propagating.
            Return New List(Of PaymentLine) From {New PaymentLine() With {.Amount = formaPago, .Discount = importe, .IsPaid = False, .Code = String.Format("Excepción: {0}", ex.Message)}}
        End Try

    End Function

End Class
