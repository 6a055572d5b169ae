' Confirms a sales document for the order being handled at the till, working only through state
' that the partial class shares: _orderType, CurrentOrder, ArticleSelection, _isSpecialPromotion
' and the handler fields. It loads the document, rejects a past due date, and settles the adjusted
' amount, either from the argument or by asking through _priceOverrideHandler. When document types
' are enabled, it resolves the type, blocks pickings that conflict with pending items, and can
' turn a table or pickup order into a bar order. After validation it either reverts the order
' type, or makes the document the ArticleSelection, reloads prices if the price list changed,
' builds the pricing contexts and passes them to CurrentOrder.ApplyDocument. Any cash charge and
' work order it needs come last.
Imports PasarelasModel
Imports PasarelasModel.ControladorPasarelas
Imports cj = CapaUtil.Comun.js
Imports System.ServiceModel
Imports System.ServiceModel.Dispatcher
Imports CapaDatos
Imports ac = CapaDatos.Acceso
Imports ax = Syncfusion.XlsIO
Imports System.Math
Imports System.Drawing
Imports CrystalDecisions.CrystalReports.Engine
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class OrderEntry
    Implements IDisposable, IEmisorMensajes, CapaUtil.IProveedorDisenyosImpresion

    ''' <summary>
    ''' Invoked only for an UltimoMomento document on a non-Handy terminal; because the call is
    ''' null-conditional, with no handler i stays UltimoMomento, which passes both the picking
    ''' checks and the bar/Pedidos check further down.
    ''' </summary>
    Private _documentTypeSelector As DocumentTypePickHandler

#Region "Miembros generales"

#End Region

#Region "Variables temporales de la comanda que se está manejando"

    ''' <summary>
    ''' Se debe poner a true cunado quieran cambiar el precio especial de la comanda
    ''' </summary>
    ''' <remarks></remarks>
    Private _isSpecialPromotion As Boolean

#End Region

    ''' <summary>
    ''' Called with the clamped return count when a return document is confirmed under employee
    ''' promotions; when it is unset, nothing is notified.
    ''' </summary>
    Private _guestCountHandler As GuestCountHandler

    ''' <summary>
    ''' Asked for a special price when the document is pending and no usable price was passed; if it
    ''' sets its cancel flag, confirmation stops before anything changes, and whatever value remains
    ''' is stored as AdjustedAmount.
    ''' </summary>
    Private _priceOverrideHandler As PriceOverrideHandler

    ''' <summary>
    ''' Asked for a rounding discount over the tax lines when rounding is on and no discount was
    ''' passed; cancelling aborts before the document is assigned, and a remaining -1 becomes 0.
    ''' </summary>
    Private _discountHandler As DiscountHandler

#Region "Eventos comunes a todos los tipos de comanda"

    ''' <summary>
    ''' None of these events is raised within ConfirmOrder; subscribers learn of a confirmed
    ''' document only through the handler fields and the calls on CurrentOrder.
    ''' </summary>
    Public Event OrderOpened As ItemPriceHandler

    Public Event OrderUpdated As ItemPriceCheckHandler

    Public Event OrderDeleted As OrderCancelledHandler

    Public Event TableOpened As TableChangedHandler

    Public Event TableClosed As ItemAddedHandler

    Public Event ItemsChanged As ItemRemovedHandler

    Public Event GuestCountChanged As GuestCountHandler

    Public Event PaymentReceived As ContextAmountHandler

    Public Event TicketIssued As BeginHandler

    Public Event CustomerSelected2 As CustomerChangedHandler

    Public Event CommandTypeSwitched As IndexStatusHandler

    Public Event PriceOverridden As PriceOverrideHandler

    Public Event ValidationWarning As CommandTypeChangedHandler

    Public Event SessionEnded As AmountCheckHandler

    Public Event OrderSplit As DeliveryNoteHandler

    Public Event TablesMerged As FinishHandler

    Public Event OrderTransferred As ProceedHandler

    Public Event DiscountRequested As DiscountHandler

    Public Event OrderReprinted As LabelHandler

    Public Event LineVoided As PrinterSetupHandler

    Public Event ServiceChargeApplied As DateRangeHandler

    Public Event OrderClosing As EnableHandler

    Public Event OrderFinalized As ClosingHandler

#End Region

#Region "Variables temporales de la comanda que se está manejando"

    ''' <summary>
    ''' aCodigo 0 does nothing and -1 reloads the document from the current order header; -1 in
    ''' aPrecioEspecial or aDescuento means not supplied, and aFechaEstricta makes a past due date
    ''' always fatal.
    ''' </summary>
    Private Sub ConfirmOrder(ByVal aCodigo As Integer, Optional ByVal aPrecioEspecial As Decimal = -1, Optional ByVal aDescuento As Decimal = -1, Optional ByVal aFechaEstricta As Boolean = False)

        Dim EsPasarBarra As Boolean = False

        ' Domicilio orders, and orders where CanChangeDocument returns False, leave the document
        ' untouched without any message.
        If aCodigo <> 0 AndAlso _orderType <> ModTiposTpv.TiposComanda.Domicilio AndAlso CanChangeDocument() Then

            Dim Documento As SalesDocumentBase
            If aCodigo = -1 Then
                Documento = LoyaltyAccountFactory.LoadDocument(CurrentOrder.Cabecera)
            Else
                Documento = LoyaltyAccountFactory.LoadDocument(aCodigo)
            End If

            ' A disabled document is ignored silently, with no error shown.
            If Documento.IsEnabled Then

                ' zSQL.FechaMinima marks a document with no due date, so it never counts as
                ' past.
                If Documento.DueDate < _sessionDate AndAlso Documento.DueDate <> zSQL.FechaMinima Then
                    ' Strict mode rejects a past date regardless of configuration; otherwise
                    ' BlockPastDates decides, e.g. a due date one day before _sessionDate with
                    ' both off lets confirmation continue.
                    If aFechaEstricta Then
                        MessageBoxError(String.Format(Traduc(17444), Documento.DueDate.ToShortDateString), False, False)
                        Exit Sub
                    Else
                        If AppConfig.Sales.BlockPastDates Then
                            MessageBoxError(String.Format(Traduc(21423), Documento.DueDate.ToShortDateString), False, False)
                            Exit Sub
                        End If
                    End If

                End If

                If AppConfiguration.EmployeePromotionsEnabled Then
                    ' An invalid positive price, and a zero price on a document that already has
                    ' lines, both fall back to -1 so the price is asked for again below.
                    If aPrecioEspecial > 0 AndAlso Documento.IsValidAdjustment(aPrecioEspecial) = False Then
                        aPrecioEspecial = -1
                    End If
                    If Documento.HasLines AndAlso aPrecioEspecial = 0 Then
                        aPrecioEspecial = -1
                    End If
                    ' Example: aPrecioEspecial -1 on a non-pending document becomes 0 and is
                    ' stored as 0, so the handler is consulted only for pending documents.
                    If aPrecioEspecial = -1 Then
                        If Documento.IsPending Then
                            Dim Cancela As Boolean = False
                            _priceOverrideHandler?.Invoke(Documento.LinesTable, aPrecioEspecial, Cancela)
                            If Cancela Then
                                Exit Sub
                            End If
                        Else
                            aPrecioEspecial = 0
                        End If
                    End If
                    Documento.AdjustedAmount = aPrecioEspecial
                End If

                If AppConfiguration.DocumentTypesEnabled Then
                    ' Servir and nuecmApoyodeComandas orders skip document-type handling entirely,
                    ' and are also exempt from the revert at 244.
                    If _orderType <> ModTiposTpv.TiposComanda.Servir AndAlso _orderType <> ModTiposTpv.TiposComanda.nuecmApoyodeComandas Then

                        Dim i As ModTiposTpv.TiposDocumento = Documento.DocumentType
                        ' A bar order treats UltimoMomento as Pickings, so it never reaches the
                        ' type selector and goes straight to the picking checks.
                        If _orderType = ModTiposTpv.TiposComanda.Barra AndAlso i = ModTiposTpv.TiposDocumento.UltimoMomento Then i = ModTiposTpv.TiposDocumento.Pickings

                        If i = ModTiposTpv.TiposDocumento.UltimoMomento Then
                            ' Handy terminals cannot show the selector, so they warn and force
                            ' Pedidos.
                            If IsHandy = False Then
                                Dim Listatipos As New List(Of ModTiposTpv.TiposDocumento)
                                Listatipos.Add(ModTiposTpv.TiposDocumento.Pedidos)
                                Listatipos.Add(ModTiposTpv.TiposDocumento.Pickings)
                                _documentTypeSelector?.Invoke(Listatipos, i)
                            Else
                                MostrarAviso(Traduc(20449), False)
                                i = ModTiposTpv.TiposDocumento.Pedidos
                            End If

                        End If

                        If i = ModTiposTpv.TiposDocumento.Pickings Then
                            Dim MensajeNoSePuede As String = ""
                            ' On Handy the message is always non-empty, so a pickings document is
                            ' always rejected at 200 on that terminal.
                            If IsHandy Then
                                MensajeNoSePuede = Traduc(20450) & vbNewLine & vbNewLine & Traduc(20451)
                            Else
                                ' Without a document message the picking is refused at once, with
                                ' wording that depends on whether the order is a bar order.
                                If GetDocumentMessage(Documento).Trim = "" Then
                                    If _orderType = ModTiposTpv.TiposComanda.Barra Then
                                        MensajeNoSePuede = Traduc(9224)
                                    Else
                                        MensajeNoSePuede = Traduc(9225)
                                    End If
                                    MessageBoxError(MensajeNoSePuede, False, False)
                                    Exit Sub
                                End If
                            End If

                            ' Only the first matching condition sets the message: cash and credit
                            ' pending together win over either alone, and the last five kinds
                            ' block only when AllowPendingItems is False.
                            If CurrentOrder.HasCashPending AndAlso CurrentOrder.HasCreditPending Then
                                MensajeNoSePuede = Traduc(9226)
                            ElseIf CurrentOrder.HasCreditPending Then
                                MensajeNoSePuede = Traduc(9227)
                            ElseIf CurrentOrder.HasCashPending Then
                                MensajeNoSePuede = Traduc(9228)
                            ElseIf CurrentOrder.HasPendingVouchers AndAlso AppConfig.Pickings.AllowPendingItems = False Then
                                MensajeNoSePuede = Traduc(15369)
                            ElseIf CurrentOrder.HasPendingDeposits AndAlso Not AppConfig.Pickings.AllowPendingItems Then
                                MensajeNoSePuede = Traduc(15370)

                            ElseIf CurrentOrder.HasPendingReservations AndAlso Not AppConfig.Pickings.AllowPendingItems Then
                                MensajeNoSePuede = Traduc(15371)
                            ElseIf CurrentOrder.HasPendingInvoices AndAlso Not AppConfig.Pickings.AllowPendingItems Then
                                MensajeNoSePuede = Traduc(15372)
                            ElseIf CurrentOrder.HasPendingReturns AndAlso Not AppConfig.Pickings.AllowPendingItems Then
                                MensajeNoSePuede = Traduc(15373)
                            ElseIf CurrentOrder.HasPendingTransfers AndAlso Not AppConfig.Pickings.AllowPendingItems Then
                                MensajeNoSePuede = Traduc(15374)
                            End If

                            If MensajeNoSePuede <> "" Then
                                MessageBoxError(MensajeNoSePuede, False, False)
                                Exit Sub
                            End If
                        End If

                        ' Records whether the order was already a bar order before any conversion
                        ' below; 244 and 258 depend on this original state.
                        EsPasarBarra = _orderType = ModTiposTpv.TiposComanda.Barra

                        ' A table or pickup order confirming pickings becomes a bar order, and the
                        ' old header key is captured before ClearOrder and the key change reset it
                        ' to Barra with zeros.
                        If _orderType = ModTiposTpv.TiposComanda.Mesa OrElse _orderType = ModTiposTpv.TiposComanda.Recoger Then
                            If i = ModTiposTpv.TiposDocumento.Pickings Then
                                If ChangeOrderType(ModTiposTpv.TiposComanda.Barra) Then
                                    Dim tip As CapaUtil.ModTiposTpv.TiposComanda = CurrentOrder.Cabecera.Tipo
                                    Dim sb As Decimal = CurrentOrder.Cabecera.Salon_Barra
                                    Dim m As Decimal = CurrentOrder.Cabecera.Mesa
                                    Dim t As Decimal = CurrentOrder.Cabecera.Terminal
                                    'HAy que cambiar mesa a barra, solo se hace cuando se pasa la mesa, la barra ya se pidio antes
                                    '   debemos dejar lña comanda en blanco, sin cliente ni nada, para que parezca la comanda que se pasado a barra
                                    ResetCustomer(0)
                                    ClearOrder(False, False)

                                    CurrentOrder.CambiarClavePrincipal_ConSincroniaVisual(ModTiposTpv.TiposComanda.Barra, 0D, 0D, CurrentOrder.Cabecera.Terminal)


                                    ' Only an order that was a table gets its original key
                                    ' registered; a pickup order converted to bar is not.
                                    If tip = ModTiposTpv.TiposComanda.Mesa Then
                                        'Por tanto ya estamos en el mesa original, o debiera
                                        Order2.RegisterOriginalOrder(tip, sb, m, t)
                                    End If
                                Else
                                    ' If the order type cannot be changed, confirmation stops,
                                    ' leaving the document unassigned.
                                    Exit Sub
                                End If

                            End If
                        End If

                        ' A bar order cannot take a Pedidos document, whether Pedidos came from
                        ' the document, the selector or the Handy fallback.
                        If _orderType = ModTiposTpv.TiposComanda.Barra AndAlso i = ModTiposTpv.TiposDocumento.Pedidos Then
                            MessageBoxError(Traduc(9229), False, False)
                            Exit Sub
                        End If

                    End If
                End If

                ' When validation fails, an order that did not start as a bar order and is not
                ' Servir or support goes back to _pendingCommandType, and a pickup order is also
                ' moved to table 0.
                If Not ValidateDocument(Documento) Then

                    If Not EsPasarBarra AndAlso _orderType <> ModTiposTpv.TiposComanda.Servir AndAlso _orderType <> ModTiposTpv.TiposComanda.nuecmApoyodeComandas Then
                        ChangeOrderType(_pendingCommandType)
                        If _orderType = ModTiposTpv.TiposComanda.Recoger Then
                            SelectTable(0)
                        End If
                    End If

                Else

                    If _orderType = ModTiposTpv.TiposComanda.Barra Then
                        If Documento.ManualReason.Trim <> "" Then
                            MostrarAviso(Documento.ManualReason, False)
                        End If

                        ' With AutoNewOrder, an order that was already a bar order gets a fresh
                        ' pending order prepared for the next sale.
                        If DocumentLedger.AutoNewOrder AndAlso EsPasarBarra Then
                            PosState.PendingOrder = New Order2(True, False, False, False, False, False, False, False, False)
                        End If
                    End If

                    Dim CobraCash As Boolean = False
                    ' Pending cash needs a Yes before anything is assigned; the message names the
                    ' customer when the customer code is non-zero, and the charge itself waits
                    ' until after ApplyDocument.
                    If CurrentOrder.HasCashPending Then
                        Dim Mensaje As String = ""
                        If CurrentOrder.Cabecera.Codigo_Cliente = 0 Then
                            Mensaje = Traduc(9230)
                        Else
                            Mensaje = String.Format(Traduc(9231), CurrentOrder.Cabecera.Nombre_Cliente.Trim)
                        End If
                        If MessageBoxPregunta(Mensaje & vbCrLf & vbCrLf & Traduc(4171), Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.DialogResult.Yes) <> Windows.Forms.DialogResult.Yes Then Exit Sub
                        CobraCash = True
                    End If


                    If PosState.RoundingEnabled Then

                        ' The handler is consulted only when no discount was passed and the
                        ' document has tax lines; any other -1 becomes 0.
                        If aDescuento = -1 AndAlso Documento.HasTaxLines Then

                            Dim Cancela As Boolean = False
                            _discountHandler?.Invoke(Documento.TaxLinesTable, aDescuento, Cancela)
                            If Cancela Then
                                Exit Sub
                            End If
                        End If

                        If aDescuento = -1 Then aDescuento = 0

                        Documento.RoundingAmount = aDescuento
                    End If

                    ' Captured before ArticleSelection is replaced at 295, so 405 can compare the
                    ' old settled state with the new one.
                    Dim EstabaLiquidado As Boolean = ArticleSelection.IsEnabled AndAlso ArticleSelection.IsSettled
                    ' The price-list comparison also has to happen before the swap, because
                    ' afterwards the document would be compared with itself.
                    Dim mHaCambiadoDoc As Boolean = GetDocumentPriceList(Documento) <> GetCurrentPriceList()

                    ArticleSelection = Documento

                    RefreshDocument()

                    ' A new price list requires applying the document code, dropping the cached
                    ' list and reloading it, before ApplyDocument reprices lines.
                    If mHaCambiadoDoc Then
                        _configuration.ApplyDocumentCode(ArticleSelection.BalanceAmount, False)
                        _priceListCache = Nothing
                        LoadPriceList(_configuration.GetPriceListTable(GetCurrentPriceList))
                    End If

                    CurrentOrder.SetDocumentDescription(GetDocumentDescription)

                    Dim hayPedidoPromDeEmpleados As Boolean = False
                    Dim hayPreguntaTrabajo As Boolean = False

                    If AppConfiguration.EmployeePromotionsEnabled Then
                        If ArticleSelection.IsReturn Then
                            ' The return count is clamped to 1–5, e.g. 0 or 7 becomes 1 and 3
                            ' stays 3; the chair count is saved only when no special promotion is
                            ' active, so an earlier saved value is not overwritten.
                            Dim t As Integer = ArticleSelection.ReturnCount
                            If t < 1 OrElse t > 5 Then t = 1
                            If _isSpecialPromotion = False Then
                                _savedChairCount = CurrentGuestCount
                            End If
                            SelectedLine = t
                            _previousGuestCount = SelectedLine
                            ' Clearing the flag here means that, on this path, both price
                            ' calculators below are built with IsSpecial False.
                            _isSpecialPromotion = False
                            _guestCountHandler?.Invoke(t)
                            hayPedidoPromDeEmpleados = True
                        Else
                            ClearEmployeePromotion(False)
                        End If

                    ElseIf AppConfiguration.ReturnPromptEnabled OrElse AppConfiguration.ReturnPromptRequired Then
                        hayPedidoPromDeEmpleados = ArticleSelection.IsReturn
                    ElseIf ArticleSelection.FlowKind <> CustomerMaintenance.OrderFlowKind.NoPedir Then
                        hayPedidoPromDeEmpleados = True
                    End If

                    ' The question is asked only while printing and defaults to No; a Yes is what
                    ' later triggers the work order.
                    If hayPedidoPromDeEmpleados AndAlso IsPrinting Then
                        If MessageBoxPregunta(Traduc(9233), Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.DialogResult.No) = Windows.Forms.DialogResult.Yes Then
                            hayPreguntaTrabajo = True
                        End If
                    End If


                    ' Filled only for a disabled document or the NoPedir and EnLasDos flows when
                    ' types are enabled; otherwise ApplyDocument receives this calculator with its
                    ' fields unset.
                    Dim InfoTrabajarEmp As New ArticlePriceCalculator
                    'CambiarTrabajarEmp depende del tp ahora, para saber que a donde añade, a cada uno o a comanda, presyupuesto q quede
                    If AppConfiguration.DocumentTypesEnabled Then
                        If ArticleSelection.IsEnabled = False OrElse ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.NoPedir OrElse ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.EnLasDos Then
                            InfoTrabajarEmp.TerminalParametersRow = _configuration.TerminalSettings
                            InfoTrabajarEmp.ValidFrom = _sessionDate
                            InfoTrabajarEmp.TipoPrecioComanda = GetPriceMode()
                            InfoTrabajarEmp.OrderType = Me._orderType
                            InfoTrabajarEmp.FirstIndex = Me.OrderNumber

                            InfoTrabajarEmp.TerminalPriceTypeRow = _configuration.TerminalPriceType

                            If InfoTrabajarEmp.OrderType = ModTiposTpv.TiposComanda.Mesa Then
                                InfoTrabajarEmp.RoomPriceTypeRow = _configuration.GetRoomPriceType(Me.OrderNumber)
                            End If
                            InfoTrabajarEmp.LineNumber = Me.DisplayNumber

                            ' In special promotion mode the selected line count becomes the
                            ' quantity used for pricing.
                            If Me._isSpecialPromotion Then
                                InfoTrabajarEmp.IsSpecial = True
                                InfoTrabajarEmp.Quantity = Me.SelectedLine
                            Else
                                InfoTrabajarEmp.IsSpecial = False
                            End If
                        End If
                    End If


                    ' This calculator follows its own rule: it is filled whenever employee
                    ' promotions are on, types are off, or the flow touches details, and unlike
                    ' the first one it carries the document as Context.
                    Dim InfoTrabajarEmpDet As New ArticlePriceCalculator

                    If AppConfiguration.EmployeePromotionsEnabled OrElse Not AppConfiguration.DocumentTypesEnabled OrElse (ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.SoloEnDetalles OrElse ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.EnLasDos) Then
                        InfoTrabajarEmpDet.TerminalParametersRow = _configuration.TerminalSettings
                        InfoTrabajarEmpDet.ValidFrom = _sessionDate
                        InfoTrabajarEmpDet.TipoPrecioComanda = GetPriceMode()
                        InfoTrabajarEmpDet.OrderType = Me._orderType
                        InfoTrabajarEmpDet.FirstIndex = Me.OrderNumber

                        InfoTrabajarEmpDet.TerminalPriceTypeRow = _configuration.TerminalPriceType

                        If InfoTrabajarEmpDet.OrderType = ModTiposTpv.TiposComanda.Mesa Then
                            InfoTrabajarEmpDet.RoomPriceTypeRow = _configuration.GetRoomPriceType(Me.OrderNumber)
                        End If
                        InfoTrabajarEmpDet.LineNumber = Me.DisplayNumber

                        InfoTrabajarEmpDet.Context = ArticleSelection

                        If Me._isSpecialPromotion Then
                            InfoTrabajarEmpDet.IsSpecial = True
                            InfoTrabajarEmpDet.Quantity = Me.SelectedLine
                        Else
                            InfoTrabajarEmpDet.IsSpecial = False
                        End If
                    End If

                    ' The line context is filled only for flows that reach the order itself,
                    ' SoloEnComanda or EnLasDos.
                    Dim InfoLinea As New ArticleLineContext
                    If AppConfiguration.DocumentTypesEnabled Then
                        If ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.SoloEnComanda OrElse ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.EnLasDos Then
                            InfoLinea._orderType = Me._orderType
                            InfoLinea._terminalParams = _configuration.TerminalSettings
                            InfoLinea._isManual = _configuration.IsManualPricing(GetCustomerCode)
                            InfoLinea._priceDate = _sessionDate
                            InfoLinea._customer = ArticleSelection
                        End If
                    End If

                    ' All three contexts are passed whether filled or not, together with the price
                    ' list now current after any reload.
                    CurrentOrder.ApplyDocument(ArticleSelection, hayPreguntaTrabajo, InfoTrabajarEmpDet, InfoTrabajarEmp, InfoLinea, _configuration, GetCurrentPriceList, _sessionDate)

                    ' The settled state is refreshed only when confirming the document changed it.
                    If EstabaLiquidado <> ArticleSelection.IsSettled Then
                        RefreshSettledState()
                    End If

                    ' Cash is charged after the document is applied, so the charge works on the
                    ' repriced order.
                    If CobraCash Then
                        ChargeCash()
                    End If

                    ' A work order is requested only when LicenseKey exists and the user agreed at
                    ' 333.
                    If LicenseKey IsNot Nothing Then
                        'Salir a ver si quieren crear comanda
                        If hayPreguntaTrabajo Then
                            LicenseKey.CreateWorkOrder(CurrentOrder)
                        End If
                    End If
                End If

            End If
        End If

    End Sub

#End Region

End Class
