' Sets up a point-of-sale order-entry session for one terminal and prices the article lines added
' to it. The constructor works out the terminal, session date and TerminalId from its arguments or
' from the last cash closing, then builds or reuses the Shared _configuration. It runs
' PuedeVender, ValidatePaymentSeries and a room check, and only after those pass does it create
' the printers, drawer, timers, loyalty and promotion objects and register the instance under its
' device id. Every failure is recorded in HasError and ErrorMessage instead of being thrown.
' AddArticleLine builds up to three price candidates from ArticleSelection and the configuration,
' and hands one back through its ByRef arguments.
Imports AbcnetDualLib
Imports BrabeRo
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil
Imports CapaUtil.ModTiposTpv

Partial Public Class OrderEntry
    Implements IDisposable, IEmisorMensajes, IProveedorDisenyosImpresion

    Private IsBusy As Boolean = False
    ''' <summary>
    ''' Only ModoOferta and Oferta are read here: when ModoOferta is Dietas, AddArticleLine copies
    ''' Oferta.TipoPrecio into CandidatoInicio2.ProfileCode.
    ''' </summary>
    Private OfferManager As OrderStatusInfo = New OrderStatusInfo()
    ''' <summary>
    ''' When True, AddArticleLine marks its candidates IsSpecial and passes SelectedLine as their
    ''' Quantity. When False, IsSpecial is set False and Quantity is not assigned.
    ''' </summary>
    Private HasSelectedLine As Boolean
    ''' <summary>
    ''' Starts as an AnonymousLoyaltyAccount. Its IsEnabled and FlowKind decide which price
    ''' candidates AddArticleLine calculates and which one it returns. It also supplies the billing
    ''' tariff and agreed price rows when the caller passes neither.
    ''' </summary>
    Public ArticleSelection As SalesDocumentBase = New AnonymousLoyaltyAccount()
    Private SelectedIndex As Integer = -1
    ''' <summary>
    ''' Default device, replaced by the constructor's Dispositivo argument when one is given. Its
    ''' SoyHandy, Id and Tipo feed handy mode, the Terminals registration key and DeviceProfile.
    ''' </summary>
    Private Device2 As Perifericos.IdenticadorDispositivo = New Perifericos.IdenticadorDispositivo()
    ''' <summary>
    ''' The constructor replaces this with PrinterDriverBase.Crear once the configuration is
    ''' complete. The initial instance is what remains if the constructor returns before that point.
    ''' </summary>
    Public PromotionEngine As PrinterDriverBase = New PromotionEngine()
    Private ExtraLines As List(Of DocumentTotals) = New List(Of DocumentTotals)()
    Private PaymentMethods2 As DsParametrosTpv.FormasDePagoDataTable = New DsParametrosTpv.FormasDePagoDataTable()
    ''' <summary>
    ''' Handed to _configuration.SalonesExistentes during the constructor's room check.
    ''' </summary>
    Public LinePrices As Dictionary(Of Integer, Decimal) = New Dictionary(Of Integer, Decimal)()
    Private _submesaNumber As Integer = 0

    ''' <summary>
    ''' Checks the series attached to each of the ten payment slots in TerminalSettings and returns
    ''' False, with the reason in sMensaje, at the first slot that breaks the rule. The slot whose
    ''' number equals SecondDocumentIndex must carry an AlbaranExterno series, and that series is
    ''' copied into ReportText. Any other slot whose form has Tipo_FP other than 2 must not carry
    ''' one. Example: SecondDocumentIndex 3, slot 3 AlbaranExterno, slot 5 Tipo_FP 1 with
    ''' AlbaranExterno gives ReportText slot 3's series, then slot 5 fails with the NO PUEDE
    ''' message.
    ''' </summary>
    Private Function ValidatePaymentSeries(ByRef sMensaje As String) As Boolean
        ' With atjs off no slot is examined: True is returned, and sMensaje and ReportText keep
        ' their previous values.
        If Not AppConfig.ept.atjs Then
            Return True
        End If

        Dim sSerie As String
        Dim tipoSerie As FiscalRegistry.DocumentKind
        Dim formaPago As DsFormasDePago.FormasDePagoRow

        ' Each block differs only in the slot number used for Forma_PagoN, GetPaymentMethodSeries and the
        ' SecondDocumentIndex comparison, so a change to the rule must be made in all ten.
        If _configuration.TerminalSettings.Forma_Pago1 <> 0 Then
            ' A zero Forma_PagoN marks an empty slot, which is skipped. Otherwise the form row,
            ' the series mapped to this slot number and that series' document kind are read, in
            ' that order.
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago1)
            sSerie = ConfigContext.GetPaymentMethodSeries(1)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            ' If SecondDocumentIndex is 0 or above 10, no slot takes this branch and ReportText is
            ' not touched.
            If _configuration.SecondDocumentIndex = 1 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                ' ReportText is written only after the kind check passes, so a failing designated
                ' slot leaves it unchanged.
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                ' Forms with Tipo_FP 2 are exempt from this branch and may keep an AlbaranExterno
                ' series even when their slot is not the designated one.
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        If _configuration.TerminalSettings.Forma_Pago2 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago2)
            sSerie = ConfigContext.GetPaymentMethodSeries(2)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 2 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        If _configuration.TerminalSettings.Forma_Pago3 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago3)
            sSerie = ConfigContext.GetPaymentMethodSeries(3)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 3 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        If _configuration.TerminalSettings.Forma_Pago4 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago4)
            sSerie = ConfigContext.GetPaymentMethodSeries(4)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 4 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        If _configuration.TerminalSettings.Forma_Pago5 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago5)
            sSerie = ConfigContext.GetPaymentMethodSeries(5)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 5 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        If _configuration.TerminalSettings.Forma_Pago6 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago6)
            sSerie = ConfigContext.GetPaymentMethodSeries(6)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 6 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        If _configuration.TerminalSettings.Forma_Pago7 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago7)
            sSerie = ConfigContext.GetPaymentMethodSeries(7)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 7 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        If _configuration.TerminalSettings.Forma_Pago8 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago8)
            sSerie = ConfigContext.GetPaymentMethodSeries(8)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 8 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        If _configuration.TerminalSettings.Forma_Pago9 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago9)
            sSerie = ConfigContext.GetPaymentMethodSeries(9)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 9 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        ' Slots 1 to 9 have already passed by the time slot 10 is read, so an error here is
        ' reported only when all earlier slots were valid.
        If _configuration.TerminalSettings.Forma_Pago10 <> 0 Then
            formaPago = PaymentFormNames.ObtenerFormaPago(_configuration.TerminalSettings.Forma_Pago10)
            sSerie = ConfigContext.GetPaymentMethodSeries(10)
            tipoSerie = FiscalRegistry.ObtenerTipoDocumentoSerie(sSerie)
            If _configuration.SecondDocumentIndex = 10 Then
                If tipoSerie <> FiscalRegistry.DocumentKind.AlbaranExterno Then
                    sMensaje = String.Format("LA FORMA DE PAGO {0} DEBE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                    Return False
                End If
                _configuration.ReportText = sSerie
            ElseIf formaPago.Tipo_FP <> 2 AndAlso tipoSerie = FiscalRegistry.DocumentKind.AlbaranExterno Then
                sMensaje = String.Format("LA FORMA DE PAGO {0} NO PUEDE TENER ASOCIADA UNA SERIE DE DESTINO DE ALBARANES DE GRANSUR.", formaPago.Descripcion)
                Return False
            End If
        End If

        ' Reached when every non-empty slot passes, including when all ten are zero; sMensaje is
        ' then left unchanged.
        Return True
    End Function

    Public Event SaleCompleted As DocumentTypePickHandler
    Public Event SaleCancelled As SaleCancelledHandler

    Public ReadOnly Property IsSessionOpen As Boolean

    Public Event ItemAdded As ItemAddedHandler2
    Public Event ItemRemoved As CancelHandler
    Public Event QuantityChanged As CompletedHandler2
    Public Event PriceChanged As ClearHandler
    Public Event DiscountApplied As CancelHandler2
    Public Event PaymentAdded As PaymentAddedHandler
    Public Event PaymentRemoved As PaymentRemovedHandler
    Public Event TicketOpened As MessageInputHandler
    Public Event TicketClosed As OpenHandler
    Public Event ScreenRefreshed As ExitHandler
    Public Event ErrorRaised As ErrorRaisedHandler2

    Public ReadOnly Property IsTrainingMode As Boolean
    Public ReadOnly Property TicketTitle As String
    Public ReadOnly Property TableNumber As Integer
    Public ReadOnly Property OpenedAt As Date
    Public ReadOnly Property ItemCount As Integer
    Public ReadOnly Property IsRetailMode As Boolean
    Public ReadOnly Property OrderData As DsComandas
    Public ReadOnly Property OrderLines As DsComandas.Comandas_LineasDataTable
        Get
            ' DirectCast requires the table stored under Order2.Tabla.Lineas to be a
            ' Comandas_LineasDataTable. Any other type throws InvalidCastException rather than
            ' returning Nothing.
            Return DirectCast(CurrentOrder.Lin(Order2.Tabla.Lineas), DsComandas.Comandas_LineasDataTable)
        End Get
    End Property
    Public ReadOnly Property HasPendingOrders As Boolean
    Public ReadOnly Property IsTakeaway As Boolean
    Public ReadOnly Property EsCatering As Boolean
    Public ReadOnly Property NombreCatering As String
    Public ReadOnly Property IsLocked As Boolean
    Public ReadOnly Property AllowsDiscount As Boolean
    Public ReadOnly Property IsCustomerLocked As Boolean
    Public ReadOnly Property TotalAmount As Decimal
    Public ReadOnly Property PaidAmount As Decimal
    Public ReadOnly Property CurrentSession As PosTerminalConfig
        Get
            ' _configuration is Shared, since the Shared ConfiguracionActiva reads it. Every
            ' OrderEntry therefore returns the same object, the one most recently assigned by any
            ' constructor.
            Return _configuration
        End Get
    End Property

    ''' <summary>
    ''' Why the session could not be built (the constructor's error), "" when it was.
    ''' </summary>
    Public ReadOnly Property ErrorAlCrear As String
        Get
            ' After a successful build ErrorMessage still holds TerminalName, so HasError is the
            ' gate that keeps that text from being reported as an error.
            Return If(HasError, ErrorMessage, "")
        End Get
    End Property

    ''' <summary>
    ''' The configuration of the session open in this process (Nothing before one starts).
    ''' </summary>
    Friend Shared ReadOnly Property ConfiguracionActiva As PosTerminalConfig
        Get
            Return _configuration
        End Get
    End Property

    ''' <summary>
    ''' Builds a session for a terminal without throwing on failed checks. A failed check sets
    ''' HasError and ErrorMessage and returns, leaving later members unset, so callers must read
    ''' ErrorAlCrear. nTerminal, dFecha and nTurno are used only where TerminalNumber, _sessionDate
    ''' and TerminalId are still unset. Missing values come from the default terminal and from the
    ''' last cash closing.
    ''' </summary>
    Public Sub New(ByVal nTerminal As Integer, ByVal dFecha As Date, ByVal nTurno As Integer,
                   ByVal GrupoTrabajo As DsParametrosHandyTPV.GruposTrabajoRow, ByVal nCajaInicial As Decimal,
                   ByVal Dispositivo As Perifericos.IdenticadorDispositivo)

        ' These objects are created before any check, so they exist even when the constructor
        ' returns early. ConsumptionControl and CurrentSession2 are built again further down on
        ' success.
        CurrentOrder = New Order2(True, True, True, True, True, True, True, True, True)
        ConsumptionControl = New SerialNumberRegistry()
        PerchaWriter = New CloakroomSettings()
        ScaleLock = New Perifericos.HAL_Balanza()
        InactivityWatcher = New InactivityMonitor()
        CurrentSession2 = New LoyaltyCardService()

        ' Each value is taken from the arguments only when still unset, meaning a negative number
        ' or a date not after zSQL.FechaMinima. A value already present is kept.
        If TerminalNumber < 0 Then
            TerminalNumber = nTerminal
        End If
        If _sessionDate <= zSQL.FechaMinima() Then
            _sessionDate = dFecha
        End If
        If TerminalId < 0 Then
            TerminalId = nTurno
        End If

        ' A mismatch is an error only when both numbers are positive. Example: TerminalNumber
        ' already 2 and nTerminal 3 gives message 9056 filled with 3 and 2. With nTerminal 0 the
        ' check passes and 2 is kept.
        If nTerminal <> TerminalNumber AndAlso nTerminal > 0 AndAlso TerminalNumber > 0 Then
            HasError = True
            ErrorMessage = String.Format(Traducs.Traducs.Traduc(9056), nTerminal.ToString(), TerminalNumber.ToString())
            Return
        End If

        ' A still negative number means nTerminal was negative too. The application's default
        ' terminal is then tried, and a negative default ends with message 9057.
        If TerminalNumber < 0 Then
            TerminalNumber = Convert.ToInt32(zClsAplicacion.TerminalPorDefecto)
        End If
        If TerminalNumber < 0 Then
            HasError = True
            ErrorMessage = Traducs.Traducs.Traduc(9057)
            Return
        End If

        Dim nTiempo As Integer
        Dim nPerfilTurno As Decimal
        Dim dFechaCierre As Date
        Dim nTurnoCierre As Integer

        ' A missing date or TerminalId is read through CashClosing.LeerUltimaCaja. The date is filled only if
        ' still unset, but TerminalId is always overwritten here, and the value read must lie
        ' between 1 and 5.
        If _sessionDate <= zSQL.FechaMinima() OrElse TerminalId < 0 Then
            ' If the last cash closing cannot be read, construction ends with message 9058 and
            ' neither the date nor TerminalId is changed.
            If Not CashClosing.LeerUltimaCaja(TerminalNumber, dFechaCierre, nTurnoCierre) Then
                HasError = True
                ErrorMessage = String.Format(Traducs.Traducs.Traduc(9058), TerminalNumber)
                Return
            End If
            If _sessionDate <= zSQL.FechaMinima() Then
                _sessionDate = dFechaCierre
            End If
            If nTurnoCierre < 1 OrElse nTurnoCierre > 5 Then
                HasError = True
                ErrorMessage = String.Format(Traducs.Traducs.Traduc(9059), TerminalNumber)
                Return
            End If
            TerminalId = nTurnoCierre
        End If

        IniciarEstadoSesion()

        ' Without a Dispositivo the field's default device stays in use.
        If Dispositivo IsNot Nothing Then
            Device2 = Dispositivo
        End If
        IsHandy = Device2.SoyHandy
        ' Handy mode needs a work group: without one the terminal runs as fixed even on a handy
        ' device. This also keeps WorkGroup.Num_Perfil_DepArt from being read on Nothing below.
        If GrupoTrabajo Is Nothing Then
            IsHandy = False
        End If
        WorkGroup = GrupoTrabajo

        ' IsHandy must be final here, because the display and HandyManager are built for fixed or
        ' handy use from it.
        CustomerDisplay = New KeyboardProgramming(TableNumber, Not IsHandy)
        If IsReadOnly Then
            TicketLog = New MaxiScreenForm()
        End If
        HandyManager = New WaiterTableMap(IsHandy)

        ' The Shared configuration is built only while SessionStarted is False. Otherwise the
        ' existing one is reused with the terminal, date and TerminalId it was built with.
        If Not SessionStarted Then
            _configuration = New PosTerminalConfig(TerminalNumber, _sessionDate, TerminalId, True)
        End If
        ' Handy terminals take the article profile from their work group and fixed ones from
        ' Perfil_Plus. The chosen ProfileNumber is applied only when HasPendingSync is False.
        If Not _configuration.HasPendingSync Then
            If Not IsHandy Then
                ProfileNumber = _configuration.TerminalSettings.Perfil_Plus
            Else
                ProfileNumber = WorkGroup.Num_Perfil_DepArt
            End If
            _configuration.ApplyDocumentCode(ProfileNumber, False)
        End If
        ' HasPendingSync alone decides HasError at this point, and ErrorMessage becomes
        ' TerminalName either way. The checks below replace it only when they fail.
        HasError = _configuration.HasPendingSync
        ErrorMessage = _configuration.TerminalName

        Dim nSegundosBloqueo, nSegundosEspera, nDatoLicencia As Integer
        Dim bDatoLicencia1, bDatoLicencia2 As Boolean

        If Not HasError Then
            ' SessionStarted is set before the checks that follow, so it stays True even when
            ' PuedeVender, ValidatePaymentSeries or the room check returns early.
            SessionStarted = True

            If Not PuedeVender(TerminalNumber, IsHandy, WorkGroup, ErrorMessage) Then
                HasError = True
                Return
            End If
            ' ErrorMessage goes in ByRef and receives the failing slot's message. A passing run
            ' may also have written the designated slot's series into ReportText.
            If Not ValidatePaymentSeries(ErrorMessage) Then
                HasError = True
                Return
            End If

            ' The opening cash is kept on the instance and saved through the configuration before
            ' the payment forms are read.
            InitialCash = nCajaInicial
            _configuration.GuardarEfectivoInicial(InitialCash)
            LeerFormasPago()

            ' The Mixto working system needs at least one row from SalonesExistentes. The error message differs
            ' between handy and fixed terminals.
            If _configuration.SalonesExistentes(LinePrices).Rows.Count <= 0 AndAlso _configuration.SistemaDeTrabajo(IsHandy) = ModTiposTpv.SistemasDeTrabajo.BarraMesas Then
                HasError = True
                If IsHandy Then
                    ErrorMessage = Traducs.Traducs.Traduc(9106)
                Else
                    ErrorMessage = Traducs.Traducs.Traduc(9107)
                End If
                Return
            End If

            If Not _configuration.HasPendingSync Then
                ' Each device id can hold one live session. The id is checked before
                ' Dictionary.Add, which would throw on a duplicate key, and a second session on
                ' the same device fails with message 9062.
                DeviceId = Device2.Id
                If Terminals.ContainsKey(DeviceId) Then
                    HasError = True
                    ErrorMessage = String.Format(Traducs.Traducs.Traduc(9062), DeviceId)
                    Return
                End If
                Terminals.Add(DeviceId, Me)
            End If

            LeerArticulos()
            ' A previous Monitor is disposed before ComandaLines.Crear replaces it, so only one is
            ' attached to this instance.
            If Monitor IsNot Nothing Then
                Monitor.Dispose()
            End If
            Monitor = ComandaLines.Crear(Me)
            TicketNumbering = New TicketCodeParser(_configuration.TerminalSettings.Numero_Identificacion_Local, _configuration.HasJalterix, _sessionDate)
            ConsumptionControl = New SerialNumberRegistry()
            SessionLog = New CacheEntry(_sessionDate)
            IniciarContextoVenta()

            ' The journal printer receives CurrentOrder.Lin(1) and is started with Iniciar before
            ' IniciarVisor runs. Fixed terminals pass True as the first argument and handy ones
            ' False, as with the cash drawer below.
            TicketPrinter = New CashDrawerJournal(Not IsHandy, _configuration.TerminalSettings, CurrentOrder.Lin(1))
            TicketPrinter.Iniciar()
            IniciarVisor()

            ' The drawer must exist before AnotarEfectivoApertura records the opening cash for
            ' this terminal.
            CashDrawer = New CashDrawer(Not IsHandy, _configuration.TerminalSettings.Impresora_Cajon, TerminalNumber, _sessionDate, TerminalId)
            AnotarEfectivoApertura(TerminalNumber)

            ' Existing CashierNotices and DocumentLedger objects are kept; for CashierNotices only
            ' the three notice amounts are refreshed from the terminal settings.
            If CashierNotices Is Nothing Then
                CashierNotices = New AmountTracker(_configuration.TerminalSettings.Imp_Aviso_Caja1, _configuration.TerminalSettings.Imp_Aviso_Caja2, _configuration.TerminalSettings.Imp_Aviso_Caja3)
            Else
                CashierNotices.AsignarAvisos(_configuration.TerminalSettings.Imp_Aviso_Caja1, _configuration.TerminalSettings.Imp_Aviso_Caja2, _configuration.TerminalSettings.Imp_Aviso_Caja3)
            End If
            If DocumentLedger Is Nothing Then
                DocumentLedger = New TicketState(Me, _configuration)
            End If
            AnotarUltimoDocumentoTerminal()

            If Not IsHandy Then
                ' Only the minutes and seconds of Tiempo_Bloqueo_Automatico count, and hours are
                ' ignored. Example: 00:02:30 gives 2*60+30 = 150 seconds. Auto-lock is enabled
                ' only with a positive time and a non-blank Password_Bloqueo.
                nSegundosBloqueo = _configuration.TerminalSettings.Tiempo_Bloqueo_Automatico.Minute * 60 + _configuration.TerminalSettings.Tiempo_Bloqueo_Automatico.Second
                If nSegundosBloqueo > 0 AndAlso _configuration.TerminalSettings.Password_Bloqueo.Trim() <> "" Then
                    InactivityWatcher.ExpiredSeconds = nSegundosBloqueo
                    InactivityWatcher.ExpiredOn = True
                End If
                If _configuration.TerminalSettings.Activar_Fondo_Espera Then
                    ' AndAlso binds tighter than OrElse, so modes 1 and 3 always enable the
                    ' waiting screen, and mode 2 only when the image file at the resolved path
                    ' exists. The delay counts minutes and seconds the same way as the lock time.
                    If _configuration.TerminalSettings.Fondo_Espera_Salon_Imagen = 1 OrElse _configuration.TerminalSettings.Fondo_Espera_Salon_Imagen = 3 OrElse _configuration.TerminalSettings.Fondo_Espera_Salon_Imagen = 2 AndAlso My.Computer.FileSystem.FileExists(zClsGraf.RutaGrafico_Desrelativiza(_configuration.TerminalSettings.Fondo_Espera_Ruta_Imagen)) Then
                        nSegundosEspera = _configuration.TerminalSettings.Fondo_Espera_Tiempo_Activacion.Minute * 60 + _configuration.TerminalSettings.Fondo_Espera_Tiempo_Activacion.Second
                        InactivityWatcher.WarningSeconds = nSegundosEspera
                        InactivityWatcher.WarningOn = True
                    End If
                End If
            End If

            nTiempo = TicketPrinter.SegundosMensajeCortesia()
            ' A positive value from SegundosMensajeCortesia sets TickSeconds and turns IsEnabled off on InactivityWatcher.
            If nTiempo > 0 Then
                InactivityWatcher.TickSeconds = nTiempo
                InactivityWatcher.IsEnabled = False
            End If

            nah = New amf()
            nah.Start(TerminalNumber, _sessionDate, TerminalId)
            nai = New alz()
            nai.Start(TerminalNumber, _sessionDate, TerminalId)
            ' _firstSession is created only when it is still Nothing and is kept across later
            ' constructions.
            If _firstSession Is Nothing Then
                _firstSession = New FirstSessionInfo(_sessionDate, TerminalNumber, True)
            End If

            ' License data is read only on fixed terminals when absc or ably holds. If LeerLicencia fails,
            ' LicenseKey stays Nothing.
            If Not IsHandy Then
                If AppConfiguration.absc() OrElse AppConfiguration.ably() Then
                    ' clave(32) has 33 elements, indices 0 to 32, and is passed to LeerLicencia to
                    ' be filled.
                    Dim clave(32) As Byte
                    If LicenseKeyStore.LeerLicencia(TerminalNumber, nDatoLicencia, bDatoLicencia1, clave, bDatoLicencia2) Then
                        LicenseKey = New LicenseKeyStore(nDatoLicencia, bDatoLicencia1, clave, bDatoLicencia2)
                        LicenseKey.Iniciar()
                    End If
                End If
            End If

            ' LocalRegister is created only when it is still Nothing, so an existing one keeps the
            ' terminal it was built for.
            If LocalRegister Is Nothing Then
                LocalRegister = New FiscalRegistrar(TerminalNumber)
            End If

            ' CurrentSession2 is rebuilt here and configured only when HasJalterix is set, before
            ' IniciarFidelizacion runs.
            CurrentSession2 = New LoyaltyCardService()
            If _configuration.HasJalterix Then
                CurrentSession2.Configurar(_configuration.JalterixConfig)
            End If
            IniciarFidelizacion()

            ' Loyalty is ReadOnly and assigned only here, so it stays Nothing whenever the
            ' constructor returns early, or when no provider is at hand: the sale steps then skip it.
            Loyalty = LoyaltyService.GetProvider()
            ' Created after the configuration is complete, with FechaSesionPromociones as the
            ' date, replacing the field's initial PromotionEngine.
            PromotionEngine = PrinterDriverBase.Crear(_configuration, FechaSesionPromociones)

            ' Handy terminals always use shift profile 0. Fixed ones use Perfil_SuTurno, and
            ' IniciarTurno runs after ShiftProfile exists.
            nPerfilTurno = _configuration.TerminalSettings.Perfil_SuTurno
            If IsHandy Then
                nPerfilTurno = 0
            End If
            ShiftProfile = New ShiftManager(nPerfilTurno)
            IniciarTurno()

            ' The device type is recorded before RegistrarDispositivo, and handy terminals with no
            ' pending sync then load their room layout.
            DeviceProfile = New SyncFlag()
            DeviceProfile.AsignarTipoDispositivo(Device2.Tipo)
            RegistrarDispositivo(Me)
            If Not _configuration.HasPendingSync AndAlso IsHandy Then
                IniciarSalonHandy()
            End If
            AppSettings3.AsignarTpv(Me)
            ' The order lock is released before NuevaComanda starts an empty order, the last step
            ' of a successful construction.
            CurrentOrder.LiberarBloqueo()
            CurrentOrder.NuevaComanda()
        End If
    End Sub

    Public Event CustomerSelected As CustomerSelectedHandler
    Public Event CustomerCleared As CustomerClearedHandler2
    Public Event TableAssigned As ConfirmDialogHandler
    Public Event OrderSent As ApprovalHandler
    Public Event OrderCancelled As LineActionHandler
    Public Event DrawerOpened As DrawerOpenedHandler
    Public Event ScaleWeighed As RepaintHandler
    Public Event CardRead As CardReadHandler
    Public Event LoginRequested As LoginRequestedHandler
    Public Event LoginCompleted As LoginCompletedHandler
    Public Event LogoutRequested As IndexHandler
    Public Event ShiftClosed As OrderTypeAmountHandler
    Public Event ShiftOpened As ShiftOpenedHandler

    Private ReadOnly Property IsPrinting As Boolean
    Private ReadOnly Property IsWaitingPrinter As Boolean
    Public ReadOnly Property CanEdit As Boolean
    Public ReadOnly Property CanDelete As Boolean
    Public ReadOnly Property CanPay As Boolean
    Public ReadOnly Property PriceMode As OrderStatusInfo.OrderStage

    Public Event LineSelected As LineSelectedHandler
    Public Event LineEdited As InformativeCodeHandler
    Public Event LineRemoved As AmountAdjustHandler

    ''' <summary>
    ''' Convierte los distintos ArticulosRow en candidatos.
    ''' </summary>
    Public Sub AddArticleLine(ByVal PerfilArticulosRow As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                              ByVal ArticulosRow As DsParametrosTpv.Tpv_ArticulosRow,
                              ByVal articulosTarifasFacturaRow As DsArticulos.Articulos_TarifasFacturRow,
                              ByVal PrecioPactadoRow As DsClientes.Clientes_PreciosPactadosArticulosRow,
                              ByVal nPrecio As Decimal, ByVal bPrecioFijado As Boolean, ByVal nIVACambiado As Integer,
                              ByVal TallaColorCopaSeleccionadas As TallaColorCopa,
                              ByRef CandidatoInicio As ArticlePriceCalculator, ByRef CandidatoFinal As ArticleLineContext)

        'Determinamos que precio usar
        If AppConfiguration.abnm() AndAlso ArticleSelection.IsEnabled AndAlso (articulosTarifasFacturaRow Is Nothing AndAlso PrecioPactadoRow Is Nothing) Then
            articulosTarifasFacturaRow = ArticuloMantenimiento.ObtenerTarifaFacturacion(ArticulosRow.Codigo, ArticleSelection.PendingAmount)
            PrecioPactadoRow = ArticleSelection.__ne29486ee54f2209a0bab6d82(ArticulosRow.Codigo, _sessionDate)
        End If

        ' CandidatoInicioPedido is always created but calculated only in the block below. The
        ' selection at the end returns it only in cases where that block has run.
        Dim CandidatoInicioPedido As New ArticlePriceCalculator

        If AppConfiguration.abnm() Then

            If Not ArticleSelection.IsEnabled OrElse ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.EditandoPedidoCliente OrElse ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.EditandoPedidoClienteOProveedor Then
                CandidatoInicioPedido.TerminalParametersRow = _configuration.TerminalSettings
                CandidatoInicioPedido.ValidFrom = _sessionDate
                CandidatoInicioPedido.ValidTo = Date.Now
                CandidatoInicioPedido.TipoPrecioComanda = TarifaInicial()
                CandidatoInicioPedido.OrderType = Me._orderType
                CandidatoInicioPedido.FirstIndex = Me.OrderNumber
                CandidatoInicioPedido.TerminalPriceTypeRow = _configuration.TerminalPriceType
                If CandidatoInicioPedido.OrderType = ModTiposTpv.TiposComanda.PreComanda Then
                    CandidatoInicioPedido.RoomPriceTypeRow = _configuration.GetRoomPriceType(Me.OrderNumber)
                End If
                ' A split takes SplitSource rows as main and the passed rows as auxiliary, and a
                ' customer link does the same with MergeSource. Only the plain case sets the
                ' temporary price and the sale tax code. IsSplit is tested first, so it wins when
                ' both flags are set.
                If IsSplit Then
                    CandidatoInicioPedido.ProfileArticleRow = SplitSource.ProfileRow
                    CandidatoInicioPedido.ArticleRow = SplitSource.ArticleRow
                    CandidatoInicioPedido.AuxProfileArticleRow = PerfilArticulosRow
                    CandidatoInicioPedido.AuxArticleRow = ArticulosRow
                Else
                    If IsCustomerLinked Then
                        CandidatoInicioPedido.ProfileArticleRow = MergeSource.ProfileRow
                        CandidatoInicioPedido.ArticleRow = MergeSource.ArticleRow
                        CandidatoInicioPedido.AuxProfileArticleRow = PerfilArticulosRow
                        CandidatoInicioPedido.AuxArticleRow = ArticulosRow
                    Else
                        CandidatoInicioPedido.ProfileArticleRow = PerfilArticulosRow
                        CandidatoInicioPedido.ArticleRow = ArticulosRow
                        CandidatoInicioPedido.TemporaryPriceRow = _configuration.PrecioTemporal(ArticulosRow.Codigo)
                        CandidatoInicioPedido.TaxCode = _configuration.CodigoIvaVenta(PerfilArticulosRow, ArticulosRow)
                    End If
                End If
                CandidatoInicioPedido.IsCombinedPrice = IsSplit
                CandidatoInicioPedido.HasAuxiliaryArticle = IsCustomerLinked
                CandidatoInicioPedido.IsCombinedSale = _configuration.SeVendeEnProporciones(PerfilArticulosRow, ArticulosRow)
                CandidatoInicioPedido.ProportionCount = nIVACambiado
                CandidatoInicioPedido.TycPriceRow = _configuration.PreciosTallaColor(TallaColorCopaSeleccionadas)
                ' With a selected line, IsSpecial is True and SelectedLine becomes the quantity.
                ' Otherwise Quantity keeps the calculator's own initial value.
                If HasSelectedLine Then
                    CandidatoInicioPedido.IsSpecial = True
                    CandidatoInicioPedido.Quantity = SelectedLine
                Else
                    CandidatoInicioPedido.IsSpecial = False
                End If
                CandidatoInicioPedido.IsHalfPrice = bPrecioFijado
                CandidatoInicioPedido.BasePrice = nPrecio
                CandidatoInicioPedido.IsPromotion = IsEditing
                CandidatoInicioPedido.IsEatIn = IsPriceLocked
                CandidatoInicioPedido.ProfileName = ExtraText
                CandidatoInicioPedido.LineNumber = DisplayNumber
                CandidatoInicioPedido.IsMixed = IsRetail
                CandidatoInicioPedido.IsOnSite = _configuration.HasJalterix
                CandidatoInicioPedido.CalculatePrices()
            End If
        End If


        Dim CandidatoInicio2 As New ArticlePriceCalculator

        ' CandidatoInicio2 is calculated under exactly the conditions in which the selection below
        ' may return it: abnz on, abnm off, or the free-store or customer-or-supplier flow.
        If AppConfiguration.abnz() OrElse Not AppConfiguration.abnm() OrElse ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.GestionarComoTiendaLibre OrElse ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.EditandoPedidoClienteOProveedor Then

            CandidatoInicio2.TerminalParametersRow = _configuration.TerminalSettings
            CandidatoInicio2.ValidFrom = _sessionDate
            CandidatoInicio2.ValidTo = System.DateTime.Now
            CandidatoInicio2.TipoPrecioComanda = TarifaInicial()
            CandidatoInicio2.OrderType = Me._orderType
            CandidatoInicio2.FirstIndex = Me.OrderNumber
            CandidatoInicio2.TerminalPriceTypeRow = _configuration.TerminalPriceType
            If CandidatoInicio2.OrderType = ModTiposTpv.TiposComanda.PreComanda Then
                CandidatoInicio2.RoomPriceTypeRow = _configuration.GetRoomPriceType(Me.OrderNumber)
            End If
            If IsSplit Then
                CandidatoInicio2.ProfileArticleRow = SplitSource.ProfileRow
                CandidatoInicio2.ArticleRow = SplitSource.ArticleRow
                CandidatoInicio2.AuxProfileArticleRow = PerfilArticulosRow
                CandidatoInicio2.AuxArticleRow = ArticulosRow
            Else
                If IsCustomerLinked Then
                    CandidatoInicio2.ProfileArticleRow = MergeSource.ProfileRow
                    CandidatoInicio2.ArticleRow = MergeSource.ArticleRow
                    CandidatoInicio2.AuxProfileArticleRow = PerfilArticulosRow
                    CandidatoInicio2.AuxArticleRow = ArticulosRow
                Else
                    CandidatoInicio2.ProfileArticleRow = PerfilArticulosRow
                    CandidatoInicio2.ArticleRow = ArticulosRow
                    CandidatoInicio2.TemporaryPriceRow = _configuration.PrecioTemporal(ArticulosRow.Codigo)
                    CandidatoInicio2.TaxCode = _configuration.CodigoIvaVenta(PerfilArticulosRow, ArticulosRow)
                End If

            End If
            CandidatoInicio2.IsCombinedPrice = IsSplit
            CandidatoInicio2.HasAuxiliaryArticle = IsCustomerLinked
            CandidatoInicio2.IsCombinedSale = _configuration.SeVendeEnProporciones(PerfilArticulosRow, ArticulosRow)
            CandidatoInicio2.ProportionCount = nIVACambiado
            CandidatoInicio2.TycPriceRow = _configuration.PreciosTallaColor(TallaColorCopaSeleccionadas)
            If HasSelectedLine Then
                CandidatoInicio2.IsSpecial = True
                CandidatoInicio2.Quantity = SelectedLine
            Else
                CandidatoInicio2.IsSpecial = False
            End If
            CandidatoInicio2.IsHalfPrice = bPrecioFijado
            CandidatoInicio2.BasePrice = nPrecio
            ' Unlike the order candidate, this one also gets ArticleSelection as Context, the
            ' takeaway flag and the chosen combination index. In Dietas offer mode it also gets
            ' the offer's price type as ProfileCode.
            CandidatoInicio2.Context = Me.ArticleSelection
            CandidatoInicio2.IsPromotion = IsEditing
            CandidatoInicio2.IsEatIn = IsPriceLocked
            CandidatoInicio2.ProfileName = ExtraText
            CandidatoInicio2.LineNumber = DisplayNumber
            CandidatoInicio2.IsMixed = IsRetail
            CandidatoInicio2.IsOnSite = _configuration.HasJalterix
            CandidatoInicio2.IsTakeAway = IsDelivery2
            CandidatoInicio2.ComboIndex = IndiceCombinacionSeleccionada
            If Me.OfferManager.ModoOferta = OrderStatusInfo.OrderStage.Dietas Then
                CandidatoInicio2.ProfileCode = Me.OfferManager.Oferta.TipoPrecio
            End If
            CandidatoInicio2.CalculatePrices()
        End If

        ' CandidatoSincroFin is calculated only with abnm on and in the supplier or
        ' customer-or-supplier flows, the same cases in which the selection can return it. It uses
        ' the tariff and agreed price rows resolved at the top.
        Dim CandidatoSincroFin As New ArticleLineContext
        If AppConfiguration.abnm() Then
            If Me.ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.EditandoPedidoProveedor OrElse Me.ArticleSelection.FlowKind = CustomerMaintenance.OrderFlowKind.EditandoPedidoClienteOProveedor Then
                CandidatoSincroFin._orderType = Me._orderType
                CandidatoSincroFin._terminalParams = _configuration.TerminalSettings
                CandidatoSincroFin._isManual = _configuration.IsManualPricing(CodigoClientePrecios())
                CandidatoSincroFin._priceDate = _sessionDate
                CandidatoSincroFin._profileArticle = PerfilArticulosRow
                CandidatoSincroFin._article = ArticulosRow
                CandidatoSincroFin._temporaryPrice = _configuration.PrecioTemporal(ArticulosRow.Codigo)
                CandidatoSincroFin._tariff = articulosTarifasFacturaRow
                CandidatoSincroFin._agreedPrice = PrecioPactadoRow
                CandidatoSincroFin._isSplit = bPrecioFijado
                CandidatoSincroFin._quantity = nPrecio
                CandidatoSincroFin._customer = Me.ArticleSelection
                CandidatoSincroFin._isFree = Me.IsRetail
                CandidatoSincroFin.CalcularPrecio()
            End If
        End If

        ' With abnz on or abnm off, CandidatoInicio2 is returned whatever the state of
        ' ArticleSelection.
        If AppConfiguration.abnz() OrElse Not AppConfiguration.abnm() Then
            CandidatoInicio = CandidatoInicio2
            CandidatoFinal = Nothing
        Else
            ' Under abnm with abnz off, a disabled ArticleSelection gets the order candidate.
            If Not Me.ArticleSelection.IsEnabled Then
                CandidatoInicio = CandidatoInicioPedido
                CandidatoFinal = Nothing
            Else
                ' A FlowKind matched by no Case leaves both ByRef arguments as the caller passed
                ' them.
                Select Case Me.ArticleSelection.FlowKind
                    Case CustomerMaintenance.OrderFlowKind.GestionarComoTiendaLibre
                        CandidatoInicio = CandidatoInicio2
                        CandidatoFinal = Nothing

                    Case CustomerMaintenance.OrderFlowKind.EditandoPedidoCliente
                        CandidatoInicio = CandidatoInicioPedido
                        CandidatoFinal = Nothing

                    Case CustomerMaintenance.OrderFlowKind.EditandoPedidoProveedor
                        CandidatoFinal = CandidatoSincroFin
                        CandidatoInicio = Nothing

                    Case CustomerMaintenance.OrderFlowKind.EditandoPedidoClienteOProveedor
                        ' Each candidate's net price is its price less its percentage discount,
                        ' and the lowest wins. Example: 10.00 at 10% gives 9.00, 9.50 at 0% gives
                        ' 9.50, and 8.00 at 0% gives 8.00, so CandidatoSincroFin is returned. By
                        ' the order of the checks, ties go to CandidatoInicio2 first and then to
                        ' CandidatoInicioPedido.
                        Dim nPrecioInicio As Decimal = CandidatoInicio2.Result.RoundedPrice1 * (1 - (CandidatoInicio2.Result.Price4 / 100))
                        Dim nPrecioInicioPedido As Decimal = CandidatoInicioPedido.Result.RoundedPrice1 * (1 - (CandidatoInicioPedido.Result.Price4 / 100))
                        Dim nPrecioSincro As Decimal = CandidatoSincroFin._discountDetails.Precio * (1 - (CandidatoSincroFin._discountDetails.Dto / 100))

                        Dim nPrecioMin As Decimal = zRutinas.Min(nPrecioInicio, nPrecioInicioPedido, nPrecioSincro)
                        If nPrecioMin = nPrecioInicio Then
                            CandidatoInicio = CandidatoInicio2
                            CandidatoFinal = Nothing

                        ElseIf nPrecioMin = nPrecioInicioPedido Then
                            CandidatoInicio = CandidatoInicioPedido
                            CandidatoFinal = Nothing

                        Else
                            CandidatoFinal = CandidatoSincroFin
                            CandidatoInicio = Nothing
                        End If

                End Select

            End If
        End If
    End Sub

End Class
