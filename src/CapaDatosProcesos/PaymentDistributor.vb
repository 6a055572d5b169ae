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

    ''' <summary>
    ''' The part of the sale paid with points.
    ''' </summary>
    Public ReadOnly Property ChangeDue As Decimal
        Get
            Dim Importe As Decimal = 0
            For Each Linea As PaymentLine In _lineas
                Dim Forma As IPaymentContext = FindPaymentForm(Linea.Amount)
                If Forma IsNot Nothing AndAlso Forma.SpecialType = CapaUtil.ModTiposTpv.TiposFPEspeciales.PagoConPuntos Then Importe += Linea.Discount
            Next
            Return Importe
        End Get
    End Property

    ''' <summary>
    ''' The payment lines taken so far, in the order they were applied.
    ''' </summary>
    Private ReadOnly _lineas As New List(Of PaymentLine)
    Private _entregado As Decimal

    ''' <summary>
    ''' A distribution of the sale described by Contexto: its total, what it already has paid
    ''' (Balance), and the terminal's payment methods, each one as an IPaymentContext.
    ''' </summary>
    Public Sub New(ByVal Contexto As PaymentRequest)
        Context = Contexto
        _formasPago = New Dictionary(Of Decimal, IPaymentContext)
        If Contexto.PaymentMethods IsNot Nothing Then
            For Each Forma As CapaDatos.DsParametrosTpv.FormasDePagoRow In Contexto.PaymentMethods
                If Not _formasPago.ContainsKey(Forma.Codigo) Then _formasPago.Add(Forma.Codigo, New CashPayment(Forma, Contexto._dialogs))
            Next
        End If
        _total = Contexto.Total
        _pagado = Contexto.Balance
        _pendiente = _total - _pagado
        _inicializado = True
    End Sub

    ''' <summary>
    ''' What was handed over and the change given (both can be set by the caller once the payments
    ''' are confirmed).
    ''' </summary>
    Public Property ImporteEntregado As Decimal
        Get
            Return _entregado
        End Get
        Set(value As Decimal)
            _entregado = value
        End Set
    End Property

    Public Property DueAmount As Decimal
        Get
            Return _cambio
        End Get
        Set(value As Decimal)
            _cambio = value
        End Set
    End Property

    ''' <summary>
    ''' The amount handed over and the change in foreign currency, for payments in a method with
    ''' its own currency.
    ''' </summary>
    Public ReadOnly Property MinimumAmount As Decimal
        Get
            Dim Importe As Decimal = 0
            For Each Linea As PaymentLine In _lineas
                Dim Cambio As Decimal = CambioDivisa(Linea.Amount)
                If Cambio <> 0 Then Importe += CapaUtil.zDecimales.FPrecioParaTotal(If(Linea.Total <> 0, Linea.Total, Linea.Discount) / Cambio)
            Next
            Return Importe
        End Get
    End Property

    Public ReadOnly Property MaximumAmount As Decimal
        Get
            Dim Importe As Decimal = 0
            For Each Linea As PaymentLine In _lineas
                Dim Cambio As Decimal = CambioDivisa(Linea.Amount)
                If Cambio <> 0 Then Importe += CapaUtil.zDecimales.FPrecioParaTotal(Linea.Change / Cambio)
            Next
            Return Importe
        End Get
    End Property

    ''' <summary>
    ''' True when part of the sale was paid in foreign currency.
    ''' </summary>
    Public Function PagoEnDivisa() As Boolean
        For Each Linea As PaymentLine In _lineas
            If CambioDivisa(Linea.Amount) <> 0 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' The euros one unit of the payment method's currency is worth, 0 for a method without one.
    ''' </summary>
    Private Function CambioDivisa(ByVal FormaPago As Decimal) As Decimal
        If Context.PaymentMethods Is Nothing Then Return 0
        Dim Fila As CapaDatos.DsParametrosTpv.FormasDePagoRow = Context.PaymentMethods.FindByCodigo(FormaPago)
        If Fila Is Nothing OrElse Fila.IsNull("Activar_Divisa_Gibraltar") OrElse Not CBool(Fila("Activar_Divisa_Gibraltar")) Then Return 0
        If Fila.IsNull("UnaLibra_x_Euros_Gibraltar") Then Return 0
        Return CDec(Fila("UnaLibra_x_Euros_Gibraltar"))
    End Function

    ''' <summary>
    ''' The payment lines of methods charged to a hotel room, for the room charge.
    ''' </summary>
    Public Function PagosHabitacion() As List(Of PaymentLine)
        Return _lineas.FindAll(Function(l) HasType(l, CapaUtil.ModTiposTpv.TiposFPEspeciales.TraspasoHotel))
    End Function

    Public Function HayPagosTarjeta() As Boolean
        Return _lineas.Exists(Function(l) HasType(l, CapaUtil.ModTiposTpv.TiposFPEspeciales.PasarelaDePago) OrElse HasType(l, CapaUtil.ModTiposTpv.TiposFPEspeciales.TarjetaManual) OrElse HasType(l, CapaUtil.ModTiposTpv.TiposFPEspeciales.TarjetaExterna))
    End Function

    Public Function HayPagosCredito() As Boolean
        Return _lineas.Exists(Function(l) HasType(l, CapaUtil.ModTiposTpv.TiposFPEspeciales.PagoDiferido) OrElse HasType(l, CapaUtil.ModTiposTpv.TiposFPEspeciales.TarjetaPrepago))
    End Function

    Private Function HasType(ByVal Linea As PaymentLine, ByVal Tipo As CapaUtil.ModTiposTpv.TiposFPEspeciales) As Boolean
        Dim Forma As IPaymentContext = FindPaymentForm(Linea.Amount)
        Return Forma IsNot Nothing AndAlso Forma.SpecialType = Tipo
    End Function

    ''' <summary>
    ''' The series the payment methods send the sale to: the series the terminal sets for the
    ''' payment slot (1 to 10) of the first method paid that has one, "" when none does.
    ''' </summary>
    Public Function ObtenerSeriePagos() As String
        If Context._ticket Is Nothing OrElse Context._session Is Nothing Then Return ""
        Dim Ajustes As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow = Context._ticket.TerminalSettings
        If Ajustes Is Nothing Then Return ""
        Dim Ranuras() As Decimal = {Ajustes.Forma_Pago1, Ajustes.Forma_Pago2, Ajustes.Forma_Pago3, Ajustes.Forma_Pago4, Ajustes.Forma_Pago5,
                                    Ajustes.Forma_Pago6, Ajustes.Forma_Pago7, Ajustes.Forma_Pago8, Ajustes.Forma_Pago9, Ajustes.Forma_Pago10}
        For Each Linea As PaymentLine In _lineas
            Dim Ranura As Integer = Array.IndexOf(Ranuras, Linea.Amount)
            If Ranura >= 0 Then
                Dim Serie As String = Context._session.GetPaymentMethodSeries(Ranura + 1)
                If Serie <> "" Then Return Serie
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Shows the payment screen for Documento. True when the user leaves it without paying.
    ''' </summary>
    Public Function MostrarPantallaCobro(ByVal Documento As DocumentHeader) As Boolean
        If Context._dialogs Is Nothing Then Return True
        Dim Cobrado As Boolean = False
        Context._dialogs.SelectCustomer(Me, Documento, Cobrado)
        If Not Cobrado Then Return True
        Documento.Lines = LineasDeCobro()
        Return False
    End Function

    ''' <summary>
    ''' Shows the screen that redistributes the payments of a document: Original as it was, Nueva
    ''' the new distribution. True when the user leaves it without changes.
    ''' </summary>
    Public Function MostrarPantallaRedistribucion(ByVal Original As DocumentHeader, ByRef Nueva As DocumentHeader) As Boolean
        If Context._dialogs Is Nothing Then Return True
        Dim Cambios As Boolean = False
        Context._dialogs.ConfirmCustomerChange(Me, Original, Nueva, Cambios)
        If Not Cambios Then Return True
        Nueva.Lines = LineasDeCobro()
        Return False
    End Function

    ''' <summary>
    ''' The sale is paid when nothing is left pending; the payments are then written into the
    ''' order as made payments (Comandas_Pagos, Estado 0).
    ''' </summary>
    Public Function ConfirmarPagos() As Boolean
        If _pendiente > 0 AndAlso _total > 0 Then Return False
        Dim Pedido As Order2 = Context.Order
        If Pedido IsNot Nothing AndAlso Pedido.Lin(9) IsNot Nothing Then
            For Each Linea As PaymentLine In _lineas
                Dim Pago As CapaDatos.DsComandas.Comandas_PagosRow = DirectCast(Pedido.Lin(9).NewRow, CapaDatos.DsComandas.Comandas_PagosRow)
                Pago.Tipo = Pedido.Cabecera.Tipo
                Pago.Salon_Barra = Pedido.Cabecera.Salon_Barra
                Pago.Numero_Referencia = Pedido.Cabecera.Numero_Referencia
                Pago.Terminal = Pedido.Cabecera.Terminal
                Pago.Linea = Pedido.Lineas_MaximoValorEntero(9) + 1
                Pago.Hora = Date.Now
                Pago.Forma_Pago = Linea.Amount
                Dim Forma As CashPayment = TryCast(FindPaymentForm(Linea.Amount), CashPayment)
                Pago.Forma_Pago_Destino = If(Forma IsNot Nothing, Forma.Tendered, Linea.Amount)
                Pago.Importe = Linea.Discount
                Pago.Entregado = If(Linea.Total <> 0, Linea.Total, Linea.Discount)
                Pago.Cambio = Linea.Change
                Pago.Estado = 0
                Pago.IdPago = ""
                Pago.MetaInfo = If(Linea.Info Is Nothing, "", Linea.Info.ToString())
                Pago.Origen = 0
                Pago.Devolucion = If(Linea.IsRefund, 1, 0)
                Pago.Empleado = 0
                Pedido.Lin(9).Rows.Add(Pago)
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' The made payments as the payment lines of a document header.
    ''' </summary>
    Private Function LineasDeCobro() As List(Of PaymentMethodAmount)
        Dim Lista As New List(Of PaymentMethodAmount)
        For Each Linea As PaymentLine In _lineas
            Dim Forma As CapaDatos.DsParametrosTpv.FormasDePagoRow = Nothing
            If Context.PaymentMethods IsNot Nothing Then Forma = Context.PaymentMethods.FindByCodigo(Linea.Amount)
            Lista.Add(New PaymentMethodAmount With {._paymentMethod = Forma, ._amount = Linea.Discount})
        Next
        Return Lista
    End Function

    Private Function IsGeneralPayment() As Boolean
        Return _pagoGeneralRealizado
    End Function

    Private Function FindPaymentForm(ByVal FormaPago As Decimal) As IPaymentContext
        Dim Forma As IPaymentContext = Nothing
        If _formasPago IsNot Nothing Then _formasPago.TryGetValue(FormaPago, Forma)
        Return Forma
    End Function

    ''' <summary>
    ''' An amount beyond what a document can hold is refused. The amount in Moneda comes back in
    ''' ImporteFinal unchanged (payments are taken in the terminal's currency).
    ''' </summary>
    Private Function ValidateAmount(ByVal FormaPago As Decimal, ByVal Moneda As String, ByVal Importe As Decimal, ByRef ImporteFinal As Decimal) As Boolean
        If Math.Abs(Importe) > CDec(OrderEntry.MaxAmount) Then Return False
        ImporteFinal = Importe
        Return True
    End Function

    ''' <summary>
    ''' The taxable method already used, which any further taxable payment must use too (0 none).
    ''' </summary>
    Private Function ExclusivePaymentForm() As Decimal
        For Each Linea As PaymentLine In _lineas
            Dim Forma As IPaymentContext = FindPaymentForm(Linea.Amount)
            If Forma IsNot Nothing AndAlso Forma.IsTaxable Then Return Forma.Total
        Next
        Return 0
    End Function

    ''' <summary>
    ''' The gateway of the pending charge or order, "" when it has none.
    ''' </summary>
    Private Function SelectedGateway() As String
        Dim FormaPago As Decimal
        If Context.PendingCharge IsNot Nothing Then
            FormaPago = Context.PendingCharge.Forma_Pago
        ElseIf Context.PendingOrder IsNot Nothing Then
            FormaPago = Context.PendingOrder.Forma_Pago
        Else
            Return ""
        End If
        Return Context._session.GetGateway(Context._ticket.GetSerializedPayment(FormaPago))
    End Function

    Public Function HasOtherPayments() As Boolean
        Return _lineas.Count > 0
    End Function

    Private Function HasPaymentOfType(ByVal Tipo As CapaUtil.ModTiposTpv.TiposFPEspeciales) As Boolean
        Return _lineas.Exists(Function(l) HasType(l, Tipo))
    End Function

    ''' <summary>
    ''' Opens the terminal's drawer for a payment of Importe.
    ''' </summary>
    Private Sub OpenDrawer(ByVal Importe As Decimal, ByVal EsCredito As Boolean)
        If Context._terminal IsNot Nothing Then Context._terminal.Abrir(Importe)
    End Sub

    ''' <summary>
    ''' Takes the paid lines into the distribution: what is paid, handed over, the change and what
    ''' is left pending.
    ''' </summary>
    Private Sub ApplyPayments(ByVal Lineas As List(Of PaymentLine))
        For Each Linea As PaymentLine In Lineas
            If Not Linea.IsPaid Then Continue For
            _lineas.Add(Linea)
            _pagado += Linea.Discount
            _entregado += If(Linea.Total <> 0, Linea.Total, Linea.Discount)
            _cambio += Linea.Change
        Next
        _pendiente = _total - _pagado
    End Sub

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
            ' tendered 50 with 30 pending pays 30, and both values reach the method. On a negative
            ' total only an amount between pending and 0 is kept: -20 with -25 pending pays -20.
            If If(ImporteTotal() < Decimal.Zero, importe < ImportePendiente() OrElse importe > Decimal.Zero, importe > ImportePendiente()) Then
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
