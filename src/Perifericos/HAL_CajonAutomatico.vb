Imports Traducs.Traducs

''' <summary>
''' Base for every cash drawer. Overridable members default to "not supported" (Traduc(4032)) or to
''' no-op values, and each device overrides what it supports.
''' </summary>
Public Class HAL_CajonAutomatico
    Implements IDisposable

    'Eventos lanzados a Negocio
    'El primero avisa de que un dispositivo lanza informa de que ha entrado dinero en el cobro
    Public Event HayEntradaDinero(ByVal TotalEntrado As Decimal, ByVal TotalDeseado As Decimal, ByVal UltimaCantidadEntrada As Decimal)
    Public Event AvisoCajon(sAviso As String)
    Public Event FinalizarExterno(cancel As Boolean)

    ''' <summary>
    ''' These are shared by all drawers and overwritten by each constructor that gets a row, so the
    ''' last drawer built sets them for every drawer.
    ''' </summary>
    Public Shared PriorizarCantidadFondoCaja_SN As Boolean = False
    Public Shared PriorizarCantidadFondoCaja_Valor As Decimal = 0

    'Propiedades debe de implementar el cajon y dejar a nothing los libres
    Public ConjuntoDinero As ClsConjuntoDinero    'Este conjunto ref ala info de los dipensadores (las llena el cajon), todas las contabilidades al final se harán sobre los elementos de este conjunto
    Public ErrorCreacionDispositivo As String = ""
    Protected mActivo As Boolean
    Protected mModoRecaudacion As ClsConjuntoDinero.ModoRecaudacion
    Protected mNecesitaLiberarseEnMenuGeneral As Boolean

    'Para saber si podemos disparar la promoción de crédito
    Public ConjuntoDineroRealmenteDispensable As List(Of ClsDineroCajonAutomatico)

    'Los almacena el cajón cuando salta el evento HayEntradaDinero
    Protected mEventoTotalDeseado As Decimal
    Protected mEventoTotalEntrado As Decimal
    Protected mEventoTotalCambioAutomatico As Decimal

    Protected mOperadorActivo As String = "System"

    'Propiedades de cajones automáticos, se inicializan al sacarlo de la BDD
    Protected mModoCobro As TipoModoCobro
    ''' <summary>
    ''' MaxValue means no limit until the row is loaded, and a 0 from the row also disables the
    ''' limit.
    ''' </summary>
    Protected mLimiteAntirroboPago As Decimal = Decimal.MaxValue
    Protected mLimiteAntirroboCambio As Decimal = Decimal.MaxValue
    Protected mBloquearTransferenciaPago As Boolean

    'Estado del cobro automático
    Protected mCobroAutomaticoActivo As Boolean
    Protected mCobroAutomaticoCancelado As Boolean

    'Traza
    Protected TrazaOrigen As OrigenTransaccion = OrigenTransaccion.Cobro
    Protected TrazaOperador As String = ""
    Protected TrazaTerminal As Decimal

    ''' <summary>
    ''' Negative values are reserved for gaming-machine devices.
    ''' </summary>
    Public Enum ModeloCajonAutomatico
        T01_AzkoyenCashlogy = 1
        T02_CashKeeper = 2
        T03_CashGuard32 = 3
        T04_CashInfinity = 4
        T05_CashBankCube = 5
        T06_CashlogyConnectorII = 6
        T07_CashKeeperV2 = 7
        T08_BIP_TPV = 8
        T09_GunneboSafePay = 9


        'Lo usan solo dispositivos para máquinas de juego, no se guarda en la BDD. DEBEN SER NEGATIVOS
        Tm1_CashGuardCAPI = -1
        Tm2_CyteviaPayDesk = -2               ' \ ambos juntos en el mismo cajon
        Tm3_CashInfinityCi5 = -3            '/
        Tm4_CashPhenix = -4
        Tm5_CashlogyConnectorII_Pos20 = -5
        Tm6_ImaCash = -6
        Tm7_CashLink = -7
        Tm8_Prosegur = -8
    End Enum

    <Serializable()>
    Public Enum OrigenTransaccion
        Pago = 1
        Cobro = 2
        CambioDelCobroEfectivo = 3              'Cambio del entregado en efectivo
        CambioDelCobroOtraFP = 4                'Cambio del forma de pago alternativa
        Cancelacion = 5
        Abono = 6
        TransferenciaPago = 7
        UtilidadContabilidad = 8                'Usada en MenuContabilidad
        UtilidadCambio = 9
        UtilidadPago = 10
        OCobroOPago = 11
    End Enum

    Public Enum TipoModoCobro
        AceptaManual
        AceptaAutomatico
    End Enum
    Public Enum TipoCalculo
        Seguro
        InicioCobro
        FinalCobro
    End Enum

    Public Enum EstadoProcesoCobro
        IniciarProceso
        ProcesoIniciado
        ProcesoFinalizado
        Otro
    End Enum

    ''' <summary>
    ''' Any failure reading a column is swallowed. Fields read before the failure keep their new
    ''' values and the rest keep their defaults, so the column order matters.
    ''' </summary>
    Sub New(nDecimales As Integer, DrCajonAutomatico As DataRow)
        ConjuntoDinero = New ClsConjuntoDinero(nDecimales)
        If DrCajonAutomatico IsNot Nothing Then
            Try
                mModoCobro = DrCajonAutomatico("ModoCobro")
                mLimiteAntirroboPago = DrCajonAutomatico("LimiteAntirroboPago")
                mLimiteAntirroboCambio = DrCajonAutomatico("LimiteAntirroboCambio")
                mBloquearTransferenciaPago = DrCajonAutomatico("BloquearTransfPago")
                PriorizarCantidadFondoCaja_SN = DrCajonAutomatico("PriorizarCantidadFondoCaja")
                PriorizarCantidadFondoCaja_Valor = DrCajonAutomatico("CantidadFondoCaja")
            Catch ex As Exception

            End Try
        End If
    End Sub

#Region "Funciones para abstraerse del tipo de dispositivo"
    Public Property Activo As Boolean
        Set(value As Boolean)
            Habilitar(value)
        End Set
        Get
            Return mActivo
        End Get
    End Property

    'Para identificar desde fuera los dipositivos a los que se les coje el cajon en el menu CERRAR DIA
    Public ReadOnly Property NecesitaLiberarseEnMenuGeneral As Boolean
        Get
            Return mNecesitaLiberarseEnMenuGeneral
        End Get
    End Property

    'Hay algunos cajones que tienen que tener un trato especial con el dinero movil
    'El cajón de monedero lo necesita  COMPLETAMENTE, pero ese no lo trata activamente Negocio, esto cambiará el día que se active el de monedero
    Public Overridable Function TotalDineroCajon(Optional TC As TipoCalculo = TipoCalculo.Seguro) As Decimal
        'En RellenaContabilidad si existen alarmas deberían de generarse automáticamente
        RellenaContabilidad()
        ' The TC argument is ignored here, and the accounting is refreshed before the total is
        ' read.
        Return ConjuntoDinero.TotalDinero()
    End Function

    Public Overridable ReadOnly Property EsProsegur As Boolean
        Get
            Return _EsProsegur
        End Get
    End Property


    ''' <summary>
    ''' The result is "" on success and user-facing error text otherwise. A zero amount succeeds
    ''' without touching the device, and a negative amount or an inactive drawer fails before
    ''' anything is dispensed. The ByRef outputs are reset first, so they stay consistent even on an
    ''' early return.
    ''' </summary>
    Public Function PagoDirectoControlado(PagoDeseado As Decimal, ByRef PagoRealizadoPorCajon As Decimal, ByRef PagoRestante As Decimal, ByRef Quebranto As Decimal, ByRef CambiosAnyadidos As Decimal, Optional Mx As List(Of ClsDineroCajonAutomatico) = Nothing, Optional mOrigen As OrigenTransaccion = OrigenTransaccion.Pago,
                                          Optional ByVal mOperador As String = "", Optional ByVal mTerminal As Decimal = 0) As String
        Dim sError As String = ""
        Dim MDinerosAEntregar As New List(Of ClsDineroCajonAutomatico)
        Dim cTotal As Decimal
        Dim eTotal As Decimal
        Dim PagoPermitido As Boolean
        Dim CantidadEntregable As Decimal

        'Traza
        TrazaOrigen = mOrigen
        TrazaOperador = mOperador
        TrazaTerminal = mTerminal

        'Queremos conseguir PagoDeseado pagando el mínimo posible, dependiendo de la máquina saldrá esto o indefinido
        PagoRealizadoPorCajon = 0
        PagoRestante = PagoDeseado
        Quebranto = 0
        CambiosAnyadidos = 0

        If PagoDeseado = 0 Then Return ""
        If PagoDeseado < 0 Then Return Traduc(4007)
        If mActivo = False Then Return Traduc(4010)

        ' A limit of 0 disables the check. Payment limits apply only to Pago origin, and change
        ' limits only to CambioDelCobroOtraFP.
        If mLimiteAntirroboPago <> 0 AndAlso mOrigen = OrigenTransaccion.Pago AndAlso PagoDeseado > mLimiteAntirroboPago Then Return Traduc(17500)
        If mLimiteAntirroboCambio <> 0 AndAlso mOrigen = OrigenTransaccion.CambioDelCobroOtraFP AndAlso PagoDeseado > mLimiteAntirroboCambio Then Return Traduc(17598)
        If mBloquearTransferenciaPago AndAlso mOrigen = OrigenTransaccion.TransferenciaPago Then Return Traduc(17599)

        'Primero almacena el estado antes
        cTotal = TotalDineroCajon(TipoCalculo.Seguro)

        'Ahora pagamos también si hay quebranto, y pagamos directamente
        Try
            ' The drawer total was read above, before any payment, so the difference afterwards is
            ' what actually left. The device's quebranto is added to the requested amount, so the
            ' drawer may hand out more than PagoDeseado.
            CantidadEntregable = PagoDeseado + QuebrantoDelPago(PagoDeseado)
            ' The plain payment is used when no breakdown is given, or when the device lacks
            ' accounting or breakdown payment.
            If Mx Is Nothing OrElse mAdmiteContabilidad = False OrElse mAdmitePagoDesglosado = False Then
                sError = PagoDirecto(CantidadEntregable, CambiosAnyadidos, mOrigen)
            Else
                sError = PagoDirectoDesglosado(Mx, mOrigen)
                ' Whatever the breakdown does not cover is paid by the plain method. If the
                ' breakdown already covers the amount, nothing more is paid.
                Dim restante As Decimal = CantidadEntregable - zSumaTotalDesglose(Mx)
                If restante > 0 Then
                    Dim sErrorResto As String = PagoDirecto(restante, CambiosAnyadidos, mOrigen)
                    If sErrorResto <> "" Then sError = zAddError(sError, sErrorResto)
                End If
            End If
        Catch ex As Exception
            sError = zAddError(Traduc(4016) & " " & sError, ex.Message)
        End Try

        'Estudiamos si ha podido pagar hasta mínimo
        If EsProsegur Then
            ' For Prosegur, the amount paid is derived from what the device reports as left
            ' unpaid, not from drawer totals.
            PagoRealizadoPorCajon = PagoDeseado - CantidadNoPagada()
        ElseIf mAdmiteContabilidad Then
            eTotal = TotalDineroCajon(TipoCalculo.Seguro)
            ' For example, 500 before, 20 of change added during the payment and 470 after gives
            ' 50 paid out.
            PagoRealizadoPorCajon = cTotal + CambiosAnyadidos - eTotal
        Else
            If (DameErrorPago() = "") Then
                ' Without accounting, the full amount is assumed delivered when the device reports
                ' no error, and zero otherwise.
                PagoRealizadoPorCajon = CantidadEntregable
            Else
                PagoRealizadoPorCajon = 0
                zLanzarAvisoCajon(String.Format(Traduc(19486), CantidadEntregable))
            End If
        End If

        'Tanto si ha podido pagar hasta mínimo como si no queda el saldo correcto
        If PagoRealizadoPorCajon > PagoDeseado Then
            Quebranto = PagoRealizadoPorCajon - PagoDeseado
            PagoRestante = 0
        Else
            Quebranto = 0
            PagoRestante = PagoDeseado - PagoRealizadoPorCajon
        End If
        ' An error from the payment call wins over the device's own payment error.
        If sError <> "" Then
            Return sError
        Else
            'Devolvemos el error del propio cajón si lo hubiera
            sError = DameErrorPago()
            Return sError
        End If
    End Function

    ''' <summary>
    ''' This blocks the caller until the cobro ends, polling every 75 ms and pumping Windows
    ''' messages. CobroAutomaticoAceptar, CobroAutomaticoCancelar and the device's own events end
    ''' the wait from inside DoEvents.
    ''' </summary>
    Public Function CobroAutomatico(CantidadDeseada As Decimal, ByRef DineroEntrado As Decimal, ByRef CambioTotal As Decimal, ByRef Cancelado As Boolean) As String
        Dim sError As String
        Dim sErrorExterno As String
        Dim sErrorCobro As String = ""

        sErrorExterno = ""
        sErrorCobro = ""

        If CantidadDeseada <= 0 Then Return Traduc(4021)
        If mCobroAutomaticoActivo Then Return Traduc(4022)
        ' The flag is raised before EntradaDineroIniciar. Any call that re-enters through DoEvents
        ' while a cobro runs then gets Traduc(4022) instead of starting a second one.
        mCobroAutomaticoActivo = True
        mCobroAutomaticoCancelado = False

        'Las variables que el cajón irá actualizando de manera autónoma
        DineroEntrado = 0
        CambioTotal = 0

        'Antes de mandarlo se garantiza que nadie ha tocado el cajón
        sError = EntradaDineroIniciar(CantidadDeseada)
        If sError <> "" Then
            ' The flag must be cleared on a failed start, or every later cobro would be refused as
            ' already active.
            mCobroAutomaticoActivo = False
            Return sError
        End If

        'Estado de espera a que acabe el proceso automático
        'Pueden pasar varias cosas
        ' - Que el usuario pulse en la GUI externa el botón de cancelar que da el cajón
        ' - Que el cajón sea de los autónomos y el usuario pulse en el le está pidiendo el cambio directo
        ' - Si se pide salir de negocio se cancela el cobro, en este caso el cajón debe capturar el evento y acabar el ciclo de devolución de cambio
        Do While (mCobroAutomaticoActivo AndAlso (mCobroAutomaticoCancelado = False) AndAlso sErrorCobro = "")
            sErrorCobro = DameErrorCobro(EstadoProcesoCobro.ProcesoIniciado)
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(75)
        Loop

        'Procesamos la transacción
        sErrorExterno = EntradaDineroFinalizar()
        ' Only amounts reported through zLanzarHayEntradaDinero are counted here. A device that
        ' never calls it yields zero entered.
        DineroEntrado = mEventoTotalEntrado
        Cancelado = mCobroAutomaticoCancelado
        If Cancelado Then
            ' On cancel, everything inserted goes back as change.
            CambioTotal = DineroEntrado
        Else
            ' For example, 12.40 wanted and 20 inserted gives 7.60 change. If the loop stopped on
            ' an error before enough was inserted, the result is clamped to 0 rather than going
            ' negative.
            CambioTotal = DineroEntrado - CantidadDeseada
            If CambioTotal < 0 Then CambioTotal = 0
        End If
        mCobroAutomaticoActivo = False

        'Devolvemos los posibles errores, el del final de cobro tiene prioridad
        If sErrorCobro <> "" Then
            Return sErrorCobro
        ElseIf sErrorExterno <> "" Then
            Return sErrorExterno
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Clearing the active flag ends the wait loop in CobroAutomatico without marking a cancel.
    ''' </summary>
    Public Sub CobroAutomaticoAceptar()
        mCobroAutomaticoActivo = False
        mCobroAutomaticoCancelado = False
    End Sub

    ''' <summary>
    ''' This ends the wait loop and marks the cobro as cancelled, so all inserted money is treated
    ''' as change.
    ''' </summary>
    Public Sub CobroAutomaticoCancelar()
        mCobroAutomaticoActivo = False
        mCobroAutomaticoCancelado = True
    End Sub


    Public Function Recaudar(Tipo As ClsConjuntoDinero.TipoRecaudacion, VaciaStack As Boolean) As String
        Dim sError As String = ""
        Dim bHaVaciadoEntero As Boolean

        'El tipo de GuardaDineroColeccion lo define cada cajón
        'La disponibilidad de recaudaciones normales y totales lo determina  el atributo MostrarEnRecaudacion de la tabla T_Dinero que se usa para inicializarlo
        If mAdmiteRecaudacion = False Then Return Traduc(4032)

        'Prestamos dinero a las contabilidades que deba
        RellenaContabilidad()

        'Ahora recalculamos cuánto dinero es preciso eliminar del conjunto
        ConjuntoDinero.CalcularEnvioStacker_ReposicionAlmacen(Tipo, mModoRecaudacion, PriorizarCantidadFondoCaja_SN, PriorizarCantidadFondoCaja_Valor)

        ' A total collection first tries to empty everything. If that returns an error, it falls
        ' back to the partial send computed above.
        If Tipo = ClsConjuntoDinero.TipoRecaudacion.Total Then
            sError = EnviarAlStackerTodo()
            If sError = "" Then bHaVaciadoEntero = True
        End If
        If bHaVaciadoEntero = False Then
            sError = EnviarAlStacker()
        End If

        If VaciaStack Then
            Dim sErrorVaciado As String = VaciarStacker()
            If sErrorVaciado <> "" Then sError = zAddError(sError, sErrorVaciado)
        End If
        ' Accounting is refreshed after moving money, so totals read afterwards reflect the
        ' transfers.
        RellenaContabilidad()
        Return sError
    End Function

    ''' <summary>
    ''' This returns "" while inactive. Only the part of the accounting being shown is refreshed
    ''' before it is formatted.
    ''' </summary>
    Public Function DesgloseToString(ByVal Tipo As ClsConjuntoDinero.TipoVisualizacion) As String
        If mActivo = False Then Return ""

        'Pide la información antes de mostrarla
        Select Case Tipo
            Case ClsConjuntoDinero.TipoVisualizacion.Total
                RellenaContabilidad()

            Case ClsConjuntoDinero.TipoVisualizacion.DineroEntrado
                RellenaDineroEntrado()

            Case ClsConjuntoDinero.TipoVisualizacion.Almacen
                RellenaContabilidad()

            Case ClsConjuntoDinero.TipoVisualizacion.Stacker
                RellenaContabilidad()

        End Select

        'Ya la muestra
        Return ConjuntoDinero.DesgloseToString(Tipo)
    End Function

    'Admite Contabilidad
    Protected mAdmiteContabilidad As Boolean = True
    Public Function AdmiteContabilidad() As Boolean
        Return mAdmiteContabilidad
    End Function

    'Admite Recaudación
    Protected mAdmiteRecaudacion As Boolean = True
    Public Function AdmiteRecaudacion() As Boolean
        Return mAdmiteRecaudacion
    End Function

    'Admite Pago Desglosado
    Protected mAdmitePagoDesglosado As Boolean = True
    Public Function AdmitePagoDesglosado() As Boolean
        Return mAdmitePagoDesglosado
    End Function

    'Admite BackOffice
    Protected mAdmiteBackOffice As Boolean = False
    Public Function AdmiteBackOffice() As Boolean
        Return mAdmiteBackOffice
    End Function

    'Admite gestionar atascos
    Protected mAdmiteGestionAtascos As Boolean = False
    Public Function AdmiteGestionAtascos() As Boolean
        Return mAdmiteGestionAtascos
    End Function

    'Admite formas de pago alternativas
    Protected mAdmiteFPAlternativa As Boolean = True
    Public Function AdmiteFPAlternativa() As Boolean
        Return mAdmiteFPAlternativa
    End Function

    'Admite cambio directo
    Protected mAdmiteCambioDirecto As Boolean = False
    Public Function AdmiteCambioDirecto() As Boolean
        Return mAdmiteCambioDirecto
    End Function
    Public Overridable Function CambioDirecto() As String
        Return ""
    End Function

#End Region

#Region "Propiedades y métodos protegidos que pueden ser llamados antes del final del vaciado de la contanbilidad"
    Protected mUltimaContabilidadOK As DateTime = DateTime.MinValue
    Protected mNecesitaActualizarContabilidad As Boolean
    Protected mSaltoTiempoOptimizado As Integer = 500

    ''' <summary>
    ''' Drawers call this after a successful read, so that the next refresh is skipped until the
    ''' time window passes.
    ''' </summary>
    Protected Sub Contabilidad_RealizadaOK()
        mUltimaContabilidadOK = DateTime.Now
        mNecesitaActualizarContabilidad = False
    End Sub
    ''' <summary>
    ''' This is true when the accounting was flagged as stale, has never succeeded, or is older than
    ''' mSaltoTiempoOptimizado ms. With a last success at t and 500 ms, it is false until t+500 ms.
    ''' With 0 or less, it stays false after one success until the flag is set again.
    ''' </summary>
    Protected Property Contabilidad_DebeActualizarse As Boolean
        Set(value As Boolean)
            mNecesitaActualizarContabilidad = value
        End Set
        Get
            If mNecesitaActualizarContabilidad Then Return True
            If mUltimaContabilidadOK = DateTime.MinValue Then Return True
            If mSaltoTiempoOptimizado > 0 Then
                Dim tiempoActual As DateTime = DateTime.Now
                If mUltimaContabilidadOK.AddMilliseconds(mSaltoTiempoOptimizado) > tiempoActual Then
                    Return False
                Else
                    Return True
                End If
            End If
            Return False
        End Get
    End Property
#End Region

#Region "Funciones ya específicas de un dispositivo concreto"

    Public Overridable Function Habilitar(b As Boolean) As String
        mActivo = b
        Return ""
    End Function

    ''' <summary>
    ''' The errors from disabling and re-enabling are concatenated, so an empty result means both
    ''' succeeded.
    ''' </summary>
    Public Overridable Function Reiniciar() As String
        Dim sError As String
        sError = Habilitar(False)
        sError = sError & Habilitar(True)
        Return sError
    End Function

    Public Overridable Function ProcesoLimpieza() As String
        Return Traduc(4023)
    End Function

    Public Overridable Function ProcesoLimpiezaEnCobro() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Rows are cast directly, so a DBNull in any column throws. ActualizaPropiedadesAsociadas runs
    ''' even when no money rows are given.
    ''' </summary>
    Public Overridable Sub InicializarConjuntoMonedas(drCajonAutomatico As DataRow, DrMonedas() As DataRow)
        Dim dValorMoneda As Decimal
        Dim iFondoCaja As Integer
        Dim iAlarmaMin As Integer
        Dim iAlarmaMax As Integer
        Dim sDescripcion As String
        Dim bDeshabilitar As Boolean
        If DrMonedas IsNot Nothing Then
            For Each DrMoneda In DrMonedas
                dValorMoneda = DrMoneda("ValorMoneda")
                sDescripcion = DrMoneda("DescripMoneda")
                iFondoCaja = drMoneda("FondoCaja")
                iAlarmaMin = drMoneda("AlarmaMinimo")
                iAlarmaMax = drMoneda("AlarmaMaximo")
                bDeshabilitar = drMoneda("Deshabilitar")
                ConjuntoDinero.CargarInfoUsuario(dValorMoneda, sDescripcion, iFondoCaja, iAlarmaMin, iAlarmaMax, bDeshabilitar)
            Next
        End If

        'Independientemente del resultado busca coincidencias con las soportadas por el cajon para grabar denominación, índice y número máximo
        'todo esto con el objeto de mostrar may gráphicamente en las dos partes del moderno, en juegos y pago
        'Límite de dinero permitido en el dispositivo, al principio del cobro verifica que el entrante no lo exceda
        ConjuntoDinero.ActualizaPropiedadesAsociadas()
    End Sub

    Public Overridable Sub ConfiguraConjuntoMonedasEnHardware()
        'mConjuntoDinero se ha cargado con toda la info y los límites de cada elemento incluida la cantidad de monedas
        'Los elementos del conjunto los inicializa el dispositivo real, por tanto los que se refieren al almcenamiento no
        ' tienen info de límites, sin embargo esta info está accesible desde el conjuntoUsuario por el porte y denominación del elemento
        ' Por este motivo se recuperan con la funcion ConjuntoDinero.GetCantidadMaxima(decimales)


        'Independientemente del resultado busca coincidencias con las soportadas por el cajon para grabar denominación, índice y número máximo
        'todo esto co el objeto de mostrar may gráphicamente en las dos partes del moderno, en juegos y pago
        'Límite de dinero permitido en el dispositivo, al principio del cobro verifica que el entrante no lo exceda
        ConjuntoDinero.ActualizaPropiedadesAsociadas()
    End Sub

    Public Overridable Function TotalDineroEntrado() As Decimal
        RellenaDineroEntrado()
        Return ConjuntoDinero.TotalEntradaDinero()
    End Function

    ''' <summary>
    ''' The base returns non-empty text, so PagoDirectoControlado reports an error unless a drawer
    ''' overrides this.
    ''' </summary>
    Public Overridable Function PagoDirecto(CantidadPagar As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As OrigenTransaccion) As String
        'Devuelve el total solicitado, en dispensadores externos debe contener lo entregado en billetegue y monedas sin contar la cantidad pedida al cajon automático
        Return "NO IMPLEMENTADO"
    End Function
    Public Overridable Function ExistePagoConGUIpropio() As Boolean
        Return False
    End Function
    Public Overridable Function PagoDirectoDesglosado(Mx As List(Of ClsDineroCajonAutomatico), Origen As OrigenTransaccion) As String
        'Sólo para aquellos que dan desglose
        Return "NO IMPLEMENTADO"
    End Function

    ''' <summary>
    ''' This wraps a single element in a list and delegates to the list overload.
    ''' </summary>
    Public Overridable Function PagoDirectoDesglosado(M As ClsDineroCajonAutomatico, Origen As OrigenTransaccion) As String
        Dim lMx As New List(Of ClsDineroCajonAutomatico)
        lMx.Add(M)
        Return PagoDirectoDesglosado(lMx, Origen)
    End Function
    Public Overridable Function CantidadNoPagada() As Decimal
        'Sirve para sacar cuánto se ha dejado a deber de la cantidad pedida
        Return 0
    End Function

    Public Overridable Function QuebrantoDelPago(CantidadPagar As Decimal) As Decimal
        'Debe devolver lo que se estipule para el cajón. Se usa como parámetro en el pago directo y el Motor lo usa para evaluar el dinero restante que pedirle
        Return 0
    End Function

    Public Overridable Function DameErrorCobro(tipo As EstadoProcesoCobro) As String
        'Tipo es el tipo de mensaje que se le pide
        'Puede devolver avisos de control pero NO pueden de ninguna manera llevar a punto muerto, las alarmas deberían de guardarse con la función Aviso
        Return ""
    End Function

    Public Overridable Function DameErrorPago() As String
        'Puede devolver avisos de control pero NO pueden de ninguna manera llevar a punto muerto, las alarmas deberían de guardarse con la función Aviso
        Return ""
    End Function

    Public Overridable Function DameAvisos() As String
        'Si el dispositivo necesita avisar pero sin devolver error - Por ejemplo punto muerto y se puede continuar
        Dim sAvisos As String = ""
        RellenaContabilidad(True)
        sAvisos = sAvisos & ConjuntoDinero.AvisoDeLimites()
        Return sAvisos
    End Function

    Public Overridable Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional ByVal Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional ByVal Operador As String = "", Optional ByVal Terminal As Decimal = 0) As String
        TrazaOrigen = Origen
        TrazaOperador = Operador
        TrazaTerminal = Terminal

        zInicializaEventoEntradaDinero(TotalDeseado)

        Return ""
    End Function

    Public Overridable Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        Return ""
    End Function
    'Cobro de dinero virtual
    Public Overridable Function CobroVirtualDecimal(Moneda As Decimal, Valor As Decimal) As String
        Return Traduc(4032)
    End Function

    Public Overridable Function ExisteCobroVirtualCentimos() As Boolean
        Return False
    End Function


    'Recarga de dinero virtual, usada tanto para la mesita como para la el expendedor de tickets
    Public Overridable Function ExisteRecargaInterna() As Boolean
        Return False
    End Function
    Public Overridable Function RecargaInterna(iDenominacion As Integer, iUds As Integer) As String
        Return Traduc(4032)
    End Function

    'Recarga de dinero virtual, La Mesita
    Public Overridable Function ExisteRecargaInternaConGUIpropio() As Boolean
        Return False
    End Function
    Public Overridable Function RecargaInternaConGUIpropio(ByRef CantidadRecargada As Decimal) As String
        Return Traduc(4032)
    End Function

    Public Overridable Function VaciarStacker() As String
            Return Traduc(4032)
    End Function

    Public Overridable Function EnviarAlStacker() As String
            Return Traduc(4032)
    End Function

    Protected Overridable Function EnviarAlStackerTodo() As String
            Return Traduc(4032)
    End Function


    Public Overridable Function Contadores_a_cero() As String
        Dim sError As String
            sError = Traduc(4032)
        Return sError
    End Function

    Public Overridable Sub RellenaContabilidad(Optional ByVal SoloDesgloseAlmacen As Boolean = False)
    End Sub

    Protected Overridable Sub RellenaDineroEntrado()
        'El cajón puede decidir sobreescribir esta función y no hacer nada para que la contabilidad de entrada no se modifique, por ejemplo la mesita si tiene GUI propia
    End Sub

    Public Overridable Function AutoconfiguraDispositivo(dr As DataRow) As String
        Return Traduc(4032)
    End Function

    Public Overridable Sub HayCierreDia()
        'Avisa a aquellos cajones que lo necesiten de que hay un cierre de día
    End Sub

    Protected Overridable Sub LiberarRecursos()
        'El dispositivo debe liberar sus recursos manejados, memoria, windows handles, conexiones, timers del sistema...
    End Sub

    Public Function TotalCambioAutomatico() As Decimal
        Return mEventoTotalCambioAutomatico
    End Function

    Public Overridable Function BackOffice() As ([error] As String, QuitarFajos As Boolean, CantidadFajos As Decimal, Quebranto As Decimal)
        'Devuelve un error si no tiene licencia y es importante que este proceso no salte directamente 

        'Una vez que negocio le ha pedido los papeles solyo discrimina si hay fajos al pulsarle el Delete. La idea sería que el cajón le fuese devolviendo uno a uno quedandonos en el último con el dinero que finalmente quiera sacar el usuario
        'Basicamente devolvería los papeles que le va extrayendo hasta que se le ordenase parar, en ese caso devolvería la cantidad que se le deben pagar + todo el saldo que quiera dejar en dispensador y que no ha podido entregar por ser fajos en stacker

        Return ("", False, 0, 0)
    End Function

    Public Overridable Sub GestionAtascos()

    End Sub

    Public Overridable Function AdmiteCancelarAdmisionEnContabilidad() As Boolean
        Return False
    End Function

    Public Overridable Function AdmiteConsultaContinuaTimerEnContabilidad() As Boolean
        Return False
    End Function

    'Esta propiedad permite consultar y cambiar el operador que está actualmente logado en negocio, sirve para el uso de fajoneros
    Public Overridable Property OperadorActivo As String
        Set(value As String)
            ' Empty values are ignored, so the operator never becomes empty.
            If value <> "" Then mOperadorActivo = value
        End Set
        Get
            Return mOperadorActivo
        End Get
    End Property

    Public Overridable Function AdmiteCancelarCobro() As Boolean
        Return True
    End Function

#End Region

#Region "Private methods"
    Protected Function zSumaTotalDesglose(Mx As List(Of ClsDineroCajonAutomatico)) As Decimal
        Dim total As Decimal
        If Mx Is Nothing Then Return 0
        total = 0
        For Each Mi In Mx
            total += Mi.TotalDecimal
        Next
        Return total
    End Function

    ''' <summary>
    ''' This resets the running total at the start of each cobro, so increments are measured only
    ''' within that cobro.
    ''' </summary>
    Protected Sub zInicializaEventoEntradaDinero(TotalDeseado As Decimal)
        mEventoTotalDeseado = TotalDeseado
        mEventoTotalEntrado = 0
    End Sub
    ''' <summary>
    ''' Nothing happens unless the reported total grows, so repeated or lower totals are ignored.
    ''' For example, after 10.00 a report of 15.00 raises the event with 5.00 as the last amount.
    ''' </summary>
    Protected Sub zLanzarHayEntradaDinero(TotalEntrado As Decimal)
        Dim UltimaCantidadEntrada As Decimal
        If TotalEntrado <= mEventoTotalEntrado Then Exit Sub
        'Hay un billete más entrado
        mNecesitaActualizarContabilidad = True      'Necesita actualizar la contabilidad el programa, valdrá en el último billete para actualizar contabilidad
        UltimaCantidadEntrada = TotalEntrado - mEventoTotalEntrado    'Calcula el último eurillo entrado
        mEventoTotalEntrado = TotalEntrado
        RaiseEvent HayEntradaDinero(TotalEntrado, mEventoTotalDeseado, UltimaCantidadEntrada)
        'En caso de alcanzar la cantidad deseada en Modo Automático equivale a pulsar el botón Aceptar
        If mEventoTotalDeseado > 0 AndAlso TotalEntrado >= mEventoTotalDeseado Then
            CobroAutomaticoAceptar()
        End If
    End Sub

    Protected Sub zLanzarAvisoCajon(sAviso As String)
        RaiseEvent AvisoCajon(sAviso)
    End Sub

    Protected Sub zLanzarProcesoFinalizarExterno(cancel As Boolean)
        RaiseEvent FinalizarExterno(cancel)
    End Sub

    ''' <summary>
    ''' This joins the two texts with a newline and leaves out the first one when it is empty.
    ''' </summary>
    Protected Function zAddError(CaderrorIni As String, CadErrorAdd As String) As String
        If CaderrorIni = "" Then
            Return CadErrorAdd
        Else
            Return CaderrorIni & vbNewLine & CadErrorAdd
        End If
    End Function

#End Region

#Region "dispose"
    Private _EsProsegur As Boolean = False
    Private DisposedValue As Boolean = False

    'Flag to detect redundant calls

    'IDisposable
    Protected Overridable Sub Dispose(Disposing As Boolean)
        If Not Me.DisposedValue Then
            LiberarRecursos()
        End If
        Me.DisposedValue = True
    End Sub

    'this code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class
