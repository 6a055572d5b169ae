Imports CapaUtil

Partial Public Class TerminalMaintenanceValidator
    Inherits zMantenimiento

    Public DatosTerminal As CapaDatos.DsTerminales.TerminalesRow
    Public Turnos As CapaDatos.DsTerminales.TerminalesTipoPrecioRow
    Public TurnosDifProd As CapaDatos.DsTerminales.Terminales_HoraFelizRow
    Public ImpresorasTerminal As CapaDatos.DsTerminales.Terminales_Impresoras_AuxiliaresRow
    Public Camareros As CapaDatos.DsTerminales.TerminalesEmpleadosRow
    Public SeriesTerminalTpv As CapaDatos.DsTerminales.TerminalesSeriesRow
    Public MarcajeTemporal As CapaDatos.DsTerminales.TerminalesBloqueosAperturaCajaRow

    ' The terminal screen loads these column groups only for the modules the user may access.
    Public ResultsetCargadoSegunAcceso As Boolean
    Public ResultsetCargadoSegunAcceso_Modulo_Avisos_Entrada As Boolean
    Public ResultsetCargadoSegunAcceso_Modulo_Bonos As Boolean
    ' Set when the terminal is created or edited as the client installation's own data.
    Public DatosCliente As Boolean
    ' ImpAux_TipoRecepcionAvisosMonitor as it was read from disk.
    Public ImpAux_TipoRecepcionAvisosMonitorAlAguardar As Decimal

    ''' <summary>
    ''' Line tables: 1 price types by shift, 2 happy hour, 3 auxiliary printers, 4 employees,
    ''' 5 series (always linked) and 6 cash-opening blocks. Each flag links its table.
    ''' </summary>
    Public Sub New(ByVal ConTiposPrecio As Boolean, ByVal ConHoraFeliz As Boolean, ByVal ConImpresorasAuxiliares As Boolean,
                   ByVal ConEmpleados As Boolean, ByVal ConBloqueosApertura As Boolean)
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsTerminales.TerminalesDataTable)
        If ConTiposPrecio Then EnlaceLineas(1, New CapaDatos.DsTerminales.TerminalesTipoPrecioDataTable)
        If ConHoraFeliz Then EnlaceLineas(2, New CapaDatos.DsTerminales.Terminales_HoraFelizDataTable)
        If ConImpresorasAuxiliares Then EnlaceLineas(3, New CapaDatos.DsTerminales.Terminales_Impresoras_AuxiliaresDataTable)
        If ConEmpleados Then EnlaceLineas(4, New CapaDatos.DsTerminales.TerminalesEmpleadosDataTable)
        EnlaceLineas(5, New CapaDatos.DsTerminales.TerminalesSeriesDataTable)
        If ConBloqueosApertura Then EnlaceLineas(6, New CapaDatos.DsTerminales.TerminalesBloqueosAperturaCajaDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        DatosTerminal = dr
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(ByVal nTabla As Integer, ByRef dr As DataRow)
        If nTabla = 1 Then Turnos = dr
        If nTabla = 2 Then TurnosDifProd = dr
        If nTabla = 3 Then ImpresorasTerminal = dr
        If nTabla = 4 Then Camareros = dr
        If nTabla = 5 Then SeriesTerminalTpv = dr
        If nTabla = 6 Then MarcajeTemporal = dr
    End Sub

    Protected Overrides Sub DespuesLeerDisco()
        If HayDatos() Then ImpAux_TipoRecepcionAvisosMonitorAlAguardar = DatosTerminal.ImpAux_TipoRecepcionAvisosMonitor
    End Sub


    ''' <summary>
    ''' Validates one header column of the terminal row. The checks are independent Ifs, not ElseIf,
    ''' so when several fail for the same column the last MsgError assigned is the one that remains.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As DataColumn, ByRef Row As DataRow, ByRef Valor As Object, ByRef MsgError As String)
        ' Fires only for DatosCliente on an unknown or CAT database, and only when this row's
        ' Codigo differs from TerminalPorDefecto. Or evaluates both database tests every time.
        If DatosCliente AndAlso Columna.ColumnName = "Codigo" AndAlso (AppConfiguration.IsUnknownDatabase() Or AppConfiguration.IsCatDatabase()) AndAlso CapaUtil.zClsAplicacion.TerminalPorDefecto <> DatosTerminal.Codigo Then
            MsgError = Traducs.Traducs.Traduc(9003) 'El terminal 1 no se puede modificar
        End If

        ' 0 means the terminal has no master. The IsNull test keeps Codigo from being read while
        ' it is still null.
        If Columna.ColumnName = "TerminalMasterCaja" AndAlso Not DatosTerminal.IsNull("Codigo") AndAlso DatosTerminal.TerminalMasterCaja > 0 Then
            ' A terminal cannot name itself as its own master.
            If DatosTerminal.Codigo = DatosTerminal.TerminalMasterCaja Then
                MsgError = Traducs.Traducs.Traduc(14759) '"La caja paquete maestro de un paquete debe ser un terminal paquete maestro"
            Else
                ' A nonzero result for the chosen master blocks the assignment; the value is shown
                ' as {1} in message 14801.
                Dim mTerminales As Decimal = zTer_BuscarMontoTermsInferiores(DatosTerminal.TerminalMasterCaja)
                If mTerminales > 0 Then
                    MsgError = String.Format(Traducs.Traducs.Traduc(14801), DatosTerminal.TerminalMasterCaja, mTerminales) '"{0} es terminal maestro de un paquete. Debe pasar a ser terminal de un paquete multicaja antes que {1}."
                Else
                    ' Reached only when the previous result is 0. It is called with this
                    ' terminal's own Codigo, not with TerminalMasterCaja.
                    Dim mNumRest As Integer = zTer_BuscarNumRestriccionesTermInferiores(DatosTerminal.Codigo)
                    If mNumRest > 0 Then
                        MsgError = String.Format(Traducs.Traducs.Traduc(14802), DatosTerminal.Codigo, mNumRest) '"{0} es terminal maestro de un paquete. Debe pasar a ser terminal de un paquete multicaja antes que tenga {1} restricciones back-office activas."
                    End If
                End If
            End If

        End If

        ' 0 means not set, so only a nonzero code is looked up. Both communication code checks
        ' share message 7392.
        If Columna.ColumnName = "Codigo_Comunicaciones" AndAlso DatosTerminal.Codigo_Comunicaciones <> 0 Then
            If Not CommunicationsCodeCheck.ExisteComunicaciones(DatosTerminal.Codigo_Comunicaciones) Then MsgError = Traducs.Traducs.Traduc(7392)  '7392 Login no existente
        End If

        If Columna.ColumnName = "Codigo_TerminalComunicaciones" AndAlso DatosTerminal.Codigo_TerminalComunicaciones <> 0 Then
            If Not TerminalCommunicationsCheck.ExisteTerminalComunicaciones(DatosTerminal.Codigo_TerminalComunicaciones) Then MsgError = Traducs.Traducs.Traduc(7392)  '7392 Login no existente
        End If

        ' A change to any of the ten slots re-checks all ten, because duplicates and the series
        ' pairing depend on the other slots.
        If Columna.ColumnName = "Forma_Pago1" Or Columna.ColumnName = "Forma_Pago2" Or Columna.ColumnName = "Forma_Pago3" Or Columna.ColumnName = "Forma_Pago4" _
        Or Columna.ColumnName = "Forma_Pago5" Or Columna.ColumnName = "Forma_Pago6" Or Columna.ColumnName = "Forma_Pago7" Or Columna.ColumnName = "Forma_Pago8" _
        Or Columna.ColumnName = "Forma_Pago9" Or Columna.ColumnName = "Forma_Pago10" Then
            ' The keys are only the insertion order; the dictionary serves as a set of values
            ' already seen, tested with ContainsValue.
            Dim mFormasPago As New Dictionary(Of Integer, Decimal)      'Para controlar que no hay 2 formapago iguales
            Dim mIndice As Integer = 0
            Dim mFP As Decimal

            For i As Integer = 1 To 10
                If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(9009), "Forma_Pago" & i) Then      'Traducs.Traducs.Traduc(9009)= Formas de Pago Terminales
                    mFP = DatosTerminal("Forma_Pago" & i)
                    If Not mFormasPago.ContainsValue(mFP) Then
                        mFormasPago.Add(mIndice, mFP)
                        mIndice += 1
                    Else
                        ' Zero marks an empty slot, so several empty slots are allowed and only a
                        ' repeated nonzero payment method is an error. The first 0 is still
                        ' stored; later ones just skip the Add.
                        If mFP <> 0 Then    'Teneís 2 o mas Formas de Pago en el terminal
                            ActivaError("")
                        End If
                    End If
                End If
            Next

            For i As Integer = 1 To 10
                ' Payment slot i is paired with series type 100 + i, so Forma_Pago3 is checked
                ' against DatosSerie(103) and Forma_Pago10 against DatosSerie(110). When that
                ' series is set, the slot's payment method must be of type EntregaCuenta, GiftCard
                ' or Propina.
                Dim mTipoSerie As Integer = 100 + i
                If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago" & i) Then    'Traducs.Traducs.Traduc(21887)= Formas de Pago
                    If DatosSerie(mTipoSerie) <> "" Then
                        mFP = DatosTerminal("Forma_Pago" & i)
                        If PaymentFormNames.TipoDeFormaPagoEspecial(mFP) <> ModTiposTpv.TiposFPEspeciales.EntregaCuenta AndAlso
                           PaymentFormNames.TipoDeFormaPagoEspecial(mFP) <> ModTiposTpv.TiposFPEspeciales.TarjetaPrepago AndAlso
                           PaymentFormNames.TipoDeFormaPagoEspecial(mFP) <> ModTiposTpv.TiposFPEspeciales.Propina Then
                            ActivaError("")
                        End If
                    End If
                End If
            Next

            ' Rejected in every slot, whether or not a series is assigned to it.
            For i As Integer = 1 To 10
                If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(22251), "Forma_Pago" & i) Then    'Traducs.Traducs.Traduc(22251) = FP de tarjeta con cuenta relacionada
                    mFP = DatosTerminal("Forma_Pago" & i)
                    If PaymentFormNames.TipoDeFormaPagoEspecial(mFP) = ModTiposTpv.TiposFPEspeciales.Tarjeta_ConCtaRelacionada Then
                        ActivaError("")
                    End If
                End If
            Next
        End If

        If Columna.ColumnName = "FormaPago_ParaErrores" Then
            ' FormaPago_ParaErrores is mandatory (0 or negative is rejected) and must be of type
            ' EntregaCuenta. The store default of 1 passes only if payment method 1 has that type.
            If DatosTerminal.FormaPago_ParaErrores <= 0 Then
                MsgError = Traducs.Traducs.Traduc(4281)  '"Esta opcion está reservada, debe seleccionar una forma de pago" 4281
            Else
                If PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.FormaPago_ParaErrores) <> ModTiposTpv.TiposFPEspeciales.EntregaCuenta Then
                    MsgError = Traducs.Traducs.Traduc(4543)
                End If
            End If
        End If

        ' Only a positive waiter code is looked up.
        If Columna.ColumnName = "Camarero_Defecto" AndAlso DatosTerminal.Camarero_Defecto > 0 Then
            If Not EmployeeMaintenance.ExisteEmpleado(DatosTerminal.Camarero_Defecto) Then
                MsgError = Traducs.Traducs.Traduc(9010)  '"Empleado no existente
            End If
        End If

        ' Zero is accepted; only negative alert amounts are rejected.
        If Columna.ColumnName = "Imp_Aviso_Caja1" AndAlso (DatosTerminal.Imp_Aviso_Caja1 < 0) Then MsgError = Traducs.Traducs.Traduc(9012)    '9012 Importe aviso contado
        If Columna.ColumnName = "Imp_Aviso_Caja2" AndAlso (DatosTerminal.Imp_Aviso_Caja2 < 0) Then MsgError = Traducs.Traducs.Traduc(9012)    '9012 Importe aviso contado
        If Columna.ColumnName = "Imp_Aviso_Caja3" AndAlso (DatosTerminal.Imp_Aviso_Caja3 < 0) Then MsgError = Traducs.Traducs.Traduc(9012)    '9012 Importe aviso contado

        ' 0 means no template and skips the lookup.
        If Columna.ColumnName = "Codigo_Plantilla_Export_Datos" AndAlso
         DatosTerminal.Codigo_Plantilla_Export_Datos <> 0 AndAlso Not ExportCatalog.ExistePlantExportDatos(DatosTerminal.Codigo_Plantilla_Export_Datos) Then MsgError = Traducs.Traducs.Traduc(9008)      '9008 Plantilla exportación de datos inexistente

        ' Enabling export at day close requires a nonzero template code.
        If PuedoValidar(Row, Columna, Traducs.Traducs.Traduc(9017), "Exportar_Datos_Cierre_Dia", "Codigo_Plantilla_Export_Datos") Then      'Traducs.Traducs.Traduc(9017) Exportar Datos del Terminal Al Cerrar el Día
            If DatosTerminal.Exportar_Datos_Cierre_Dia AndAlso DatosTerminal.Codigo_Plantilla_Export_Datos = 0 Then ActivaError("")  'PlantillaExportDatosNoIndicada
        End If

        If Columna.ColumnName = "Codigo_Plantilla_Com" AndAlso DatosTerminal.Codigo_Plantilla_Com <> 0 AndAlso
            Not CommunicationsTemplateCheck.ExistePlantillaComunicaciones(DatosTerminal.Codigo_Plantilla_Com) Then MsgError = Traducs.Traducs.Traduc(9007)      '9007 Plantilla de comunicaciones inexistente

        ' The day-close and shift-close sends share Codigo_Plantilla_Com and caption 9018; either
        ' flag needs a template.
        If PuedoValidar(Row, Columna, Traducs.Traducs.Traduc(9018), "Enviar_Datos_Comunicaciones_Cierre", "Codigo_Plantilla_Com") Then      'Traducs.Traducs.Traduc(9018) Enviar Datos por COMUNICACIONES Al Cerrar el Día
            If DatosTerminal.Enviar_Datos_Comunicaciones_Cierre AndAlso DatosTerminal.Codigo_Plantilla_Com = 0 Then ActivaError("")
        End If

        If PuedoValidar(Row, Columna, Traducs.Traducs.Traduc(9018), "Enviar_Datos_Comunicaciones_Cierre_Turno", "Codigo_Plantilla_Com") Then      'Traducs.Traducs.Traduc(9018) Enviar Datos por COMUNICACIONES Al Cerrar el Día
            If DatosTerminal.Enviar_Datos_Comunicaciones_Cierre_Turno AndAlso DatosTerminal.Codigo_Plantilla_Com = 0 Then ActivaError("")
        End If

        ' The gift price type accepts 0 to 5; the store default sets 1.
        If Columna.ColumnName = "Tipo_Precio_Regalo" AndAlso (DatosTerminal.Tipo_Precio_Regalo < 0 Or DatosTerminal.Tipo_Precio_Regalo > 5) Then MsgError = Traducs.Traducs.Traduc(9019)    '9019 Tipo precio regalo

        If Columna.ColumnName = "ServidorSQLCAT" Then
            ' The format is checked on the trimmed name, and only when the database is neither
            ' unknown nor CAT.
            If Not AppConfiguration.IsUnknownOrCatDatabase() AndAlso Not CapaUtil.zClsAplicacion.ConexBdp.EsFormatoMaquinaLanMto(DatosTerminal.ServidorSQLCAT.Trim) Then MsgError = Traducs.Traducs.Traduc(9004) '9004 Servidor inválido
        End If

        If Columna.ColumnName = "ServidorSQLTAC" Then
            If Not AppConfiguration.IsUnknownOrCatDatabase() AndAlso Not CapaUtil.zClsAplicacion.ConexBdp.EsFormatoMaquinaLanMto(DatosTerminal.ServidorSQLTAC.Trim) Then MsgError = Traducs.Traducs.Traduc(9004) '9004 Servidor inválido
            ' Tested on the untrimmed value, so leading or trailing blanks also fail. It is
            ' assigned after the format check, so when both fail this message is the one reported.
            If DatosTerminal.ServidorSQLTAC.Contains(" ") Then MsgError = Traducs.Traducs.Traduc(9006) '9006 El servidor de SQLPack no puede contener  blancos
        End If

        If PuedoValidar(Row, Columna, Traducs.Traducs.Traduc(9014), "Enviar_Recaudacion_PorEmail_AlCierre", "Codigo_Config_Email") Then      'Traducs.Traducs.Traduc(9014) Enviar Recaudación por Email al Cerrar el Día
            ' Any nonzero value counts as enabled and then requires Codigo_Config_Email.
            If DatosTerminal.Enviar_Recaudacion_PorEmail_AlCierre <> 0 AndAlso DatosTerminal.Codigo_Config_Email = 0 Then ActivaError("")
        End If

        ' 0 means no card-direct payment; a positive code must be of type
        ' AplazarCobroDeudaTarjetas.
        If Columna.ColumnName = "Forma_Pago_Directo_Tarjeta" AndAlso DatosTerminal.Forma_Pago_Directo_Tarjeta > 0 AndAlso PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago_Directo_Tarjeta) <> ModTiposTpv.TiposFPEspeciales.AplazarCobroDeudaTarjetas Then
            MsgError = Traducs.Traducs.Traduc(9029)  '9029 Esta forma de pago no es válida. Debe indicar forma de pago tipo tarjeta aplazada
        End If
        If PuedoValidar(Row, Columna, "XXXYYYZZZ", "Numero_Max_Repeticiones_TicFac", "Comentario_Repeticiones_TicFac") Then
            ' This block never raises an error. It writes a default comment into the row when
            ' repetitions are limited and no comment is given; a translated text "abc" would give
            ' "*** ABC ***".
            If DatosTerminal.Numero_Max_Repeticiones_TicFac > 0 AndAlso String.IsNullOrEmpty(DatosTerminal.Comentario_Repeticiones_TicFac) Then
                DatosTerminal.Comentario_Repeticiones_TicFac = $"*** {Traducs.Traducs.Traduc(21307).ToUpper} ***"
            End If
        End If


        If PuedoValidar(Row, Columna, Traducs.Traducs.Traduc(22434), "BloquearAperturaSiDiasSuperiores", "NumDias_AbrirCaja") Then      'Traducs.Traducs.Traduc(22434) Bloquear Apertura Caja Si Cierre De Caja Caducado
            ' Blocking the opening requires a nonzero day count.
            If DatosTerminal.BloquearAperturaSiDiasSuperiores AndAlso DatosTerminal.NumDias_AbrirCaja = 0 Then ActivaError("")
        End If


        If Columna.ColumnName = "ImpAux_PresupuestosTpv" AndAlso DatosTerminal.ImpAux_PresupuestosTpv > 0 Then
            If Not (New PrintSettings).Leer(DatosTerminal.ImpAux_PresupuestosTpv) Then
                MsgError = "Impresora de presupuestos inexistente."
            End If
        End If

        ' The module checks run after the general ones and assign MsgError themselves, so a
        ' message they set replaces any set above for the same column. Each runs only when its
        ' module is enabled or its result set is loaded.
        If ResultsetCargadoSegunAcceso Then CampoCabeceraParaTerminales_Segun_AccesoModuloGS(Columna, Row, Valor, MsgError)
        If AppConfiguration.IsSushiModuleEnabled() Then CampoCabeceraParaTerminales_Modulo_Sushi(Columna, Row, Valor, MsgError)
        If ResultsetCargadoSegunAcceso_Modulo_Avisos_Entrada Then CampoCabeceraParaTerminales_Segun_AccesoModuloLE(Columna, Row, Valor, MsgError)
        If AppConfiguration.IsDeliveryModuleEnabled() Then CampoCabeceraParaTerminales_Modulo_Delivery(Columna, Row, Valor, MsgError)
        If AppConfiguration.IsLeisureModuleEnabled() Then CampoCabeceraParaTerminales_Modulo_Fichaje(Columna, Row, Valor, MsgError)
        If AppConfiguration.IsFleetModuleEnabled() Then CampoCabeceraParaTerminales_Modulo_Flota(Columna, Row, Valor, MsgError)
    End Sub


    ''' <summary>
    ''' GS-module header checks, called from ValidarCampoCabecera only when
    ''' ResultsetCargadoSegunAcceso is set.
    ''' </summary>
    Public Sub CampoCabeceraParaTerminales_Segun_AccesoModuloGS(ByRef Columna As DataColumn, ByRef Row As DataRow, ByRef Valor As Object, ByRef MsgError As String)
        ' Accepts 0 to 5; the store default sets 1.
        If Columna.ColumnName = "Tipo_Precio_Personal" AndAlso (DatosTerminal.Tipo_Precio_Personal < 0 Or DatosTerminal.Tipo_Precio_Personal > 5) Then
            MsgError = Traducs.Traducs.Traduc(9022)   '9022 Tipo precio personal
        End If

        ' Salon_Defecto is mandatory here. ValoresInicialesCabecera leaves it at 0 only when the
        ' GS result set is not loaded, and then this method is not called.
        If Columna.ColumnName = "Salon_Defecto" Then
            If DatosTerminal.Salon_Defecto <= 0 Then
                MsgError = Traducs.Traducs.Traduc(5424)  '5424  Debe indicar un salon
            Else
                If Not (New SalonLookup(False, False, False, False, False)).Leer(DatosTerminal.Salon_Defecto) Then MsgError = Traducs.Traducs.Traduc(9021)   '9021 El salón no pudo ser localizado
            End If
        End If

        'El salón indicado existe en la tabla de salones?
        If Columna.ColumnName = "Salon_Utilizable1" AndAlso DatosTerminal.Salon_Utilizable1 > 0 Then If Not (New SalonLookup(False, False, False, False, False)).Leer(DatosTerminal.Salon_Utilizable1) Then MsgError = Traducs.Traducs.Traduc(9021)   '9021 El salón no pudo ser localizado
        ' 0 means an empty slot and is not looked up.
        If Columna.ColumnName = "Salon_Utilizable2" AndAlso DatosTerminal.Salon_Utilizable2 > 0 Then If Not (New SalonLookup(False, False, False, False, False)).Leer(DatosTerminal.Salon_Utilizable2) Then MsgError = Traducs.Traducs.Traduc(9021)   '9021 El salón no pudo ser localizado
        If Columna.ColumnName = "Salon_Utilizable3" AndAlso DatosTerminal.Salon_Utilizable3 > 0 Then If Not (New SalonLookup(False, False, False, False, False)).Leer(DatosTerminal.Salon_Utilizable3) Then MsgError = Traducs.Traducs.Traduc(9021)   '9021 El salón no pudo ser localizado
        If Columna.ColumnName = "Salon_Utilizable4" AndAlso DatosTerminal.Salon_Utilizable4 > 0 Then If Not (New SalonLookup(False, False, False, False, False)).Leer(DatosTerminal.Salon_Utilizable4) Then MsgError = Traducs.Traducs.Traduc(9021)   '9021 El salón no pudo ser localizado
        If Columna.ColumnName = "Salon_Utilizable5" AndAlso DatosTerminal.Salon_Utilizable5 > 0 Then If Not (New SalonLookup(False, False, False, False, False)).Leer(DatosTerminal.Salon_Utilizable5) Then MsgError = Traducs.Traducs.Traduc(9021)   '9021 El salón no pudo ser localizado
        If PuedoValidar(Row, Columna, Traducs.Traducs.Traduc(6887), "Salon_Utilizable1", "Salon_Utilizable2", "Salon_Utilizable3", "Salon_Utilizable4", "Salon_Utilizable5") Then    '6887 Salones Activos
            ' The reset comes before the five SalonRepetido calls, and
            ' vgHayRepetidosEnListaSalones is read only after all five have run.
            LimpiarSalonesRepetidos()
            SalonRepetido(DatosTerminal.Salon_Utilizable1)
            SalonRepetido(DatosTerminal.Salon_Utilizable2)
            SalonRepetido(DatosTerminal.Salon_Utilizable3)
            SalonRepetido(DatosTerminal.Salon_Utilizable4)
            SalonRepetido(DatosTerminal.Salon_Utilizable5)
            If vgHayRepetidosEnListaSalones Then ActivaError("")
        End If

        ' Unless Trabajar_ConTodosLosSalones is set, at least one of the five usable salons must
        ' be greater than 0.
        If PuedoValidar(Row, Columna, Traducs.Traducs.Traduc(17586), "Trabajar_ConTodosLosSalones", "Salon_Utilizable1", "Salon_Utilizable2", "Salon_Utilizable3", "Salon_Utilizable4", "Salon_Utilizable5") Then      'Traducs.Traducs.Traduc(17586) Trabajar Con Todos Los Salones
            Dim mAlMenosUnSalonActivo As Boolean = False
            If DatosTerminal.Salon_Utilizable1 > 0 Then mAlMenosUnSalonActivo = True
            If DatosTerminal.Salon_Utilizable2 > 0 Then mAlMenosUnSalonActivo = True
            If DatosTerminal.Salon_Utilizable3 > 0 Then mAlMenosUnSalonActivo = True
            If DatosTerminal.Salon_Utilizable4 > 0 Then mAlMenosUnSalonActivo = True
            If DatosTerminal.Salon_Utilizable5 > 0 Then mAlMenosUnSalonActivo = True

            If DatosTerminal.Trabajar_ConTodosLosSalones = False AndAlso mAlMenosUnSalonActivo = False Then
                ActivaError("")
            End If
        End If


        ' Unless all salons are used, Salon_Defecto must equal one of the five usable salons.
        ' Example: default 3 with usable salons 2, 3, 0, 0, 0 passes; default 4 with the same list
        ' fails.
        If PuedoValidar(Row, Columna, Traducs.Traducs.Traduc(17587), "Trabajar_ConTodosLosSalones", "Salon_Defecto", "Salon_Utilizable1", "Salon_Utilizable2", "Salon_Utilizable3", "Salon_Utilizable4", "Salon_Utilizable5") Then      'Traducs.Traducs.Traduc(17587) El Salón Por Defecto Debe Estar Entre Los Seleccionados
            Dim mEstaEnLosOtrosSalones As Boolean = False

            If DatosTerminal.Salon_Utilizable1 = DatosTerminal.Salon_Defecto Then mEstaEnLosOtrosSalones = True
            If DatosTerminal.Salon_Utilizable2 = DatosTerminal.Salon_Defecto Then mEstaEnLosOtrosSalones = True
            If DatosTerminal.Salon_Utilizable3 = DatosTerminal.Salon_Defecto Then mEstaEnLosOtrosSalones = True
            If DatosTerminal.Salon_Utilizable4 = DatosTerminal.Salon_Defecto Then mEstaEnLosOtrosSalones = True
            If DatosTerminal.Salon_Utilizable5 = DatosTerminal.Salon_Defecto Then mEstaEnLosOtrosSalones = True

            If Not mEstaEnLosOtrosSalones AndAlso
             DatosTerminal.Trabajar_ConTodosLosSalones = False Then ActivaError("")
        End If


        ' Emptiness is tested on the trimmed path but StartsWith on the raw one, so a path with a
        ' leading blank before "@" is rejected.
        If Columna.ColumnName = "Fondo_Espera_Ruta_Imagen" AndAlso
            DatosTerminal.Fondo_Espera_Ruta_Imagen.Trim <> "" AndAlso Not DatosTerminal.Fondo_Espera_Ruta_Imagen.StartsWith("@") Then MsgError = Traducs.Traducs.Traduc(5813)  '5813 Imagen guardada en la Base de Datos y es del tipo: nombre_tabla.nombre_campo.id_registro

        If Columna.ColumnName = "Password_Bloqueo" Then
            ' IsNumeric is tested first, so non-numeric text never reaches CDbl.
            If Not IsNumeric(DatosTerminal.Password_Bloqueo) Then
                MsgError = Traducs.Traducs.Traduc(6333)   '6333 El password debe de ser numérico
            ElseIf CDbl(DatosTerminal.Password_Bloqueo) < 0 Then
                MsgError = Traducs.Traducs.Traduc(6334)   '6334 No se admiten números negativos
            Else
                ' Pads to four digits: "7" becomes "0007" and " 42" becomes "0042". Values of four
                ' or more digits are kept as they are, and the store default "0000" already has
                ' this form.
                DatosTerminal.Password_Bloqueo = DatosTerminal.Password_Bloqueo.Trim.PadLeft(4, "0"c)   'Formatear numero para aplicar zeros a la izq 
            End If
        End If
        If PuedoValidar(Row, Columna, "", "Obligatorio_EntrarComensales", "Pedir_Comensales") Then
            ' Never raises an error; it forces Pedir_Comensales on whenever entering diners is
            ' mandatory.
            If DatosTerminal.Obligatorio_EntrarComensales Then DatosTerminal.Pedir_Comensales = True
        End If
        'tipo de recepción avisos monitor no debería tener valor si se utilizan las configuraciones de las impresoras
        If DatosCliente AndAlso Columna.ColumnName = "ImpAux_TipoRecepcionAvisosMonitor" AndAlso
            DatosTerminal.Codigo = CapaUtil.zClsAplicacion.TerminalPorDefecto AndAlso
            (ImpAux_TipoRecepcionAvisosMonitorAlAguardar = 0 Xor DatosTerminal.ImpAux_TipoRecepcionAvisosMonitor = 0) AndAlso
            Not HayImpresorasConAvisos() Then
            ' Reached only for the default terminal, when exactly one of
            ' ImpAux_TipoRecepcionAvisosMonitorAlAguardar and ImpAux_TipoRecepcionAvisosMonitor is
            ' 0 (Xor), and when HayImpresorasConAvisos returns False.
            MsgError = Traducs.Traducs.Traduc(22093) 'No hay impresoras configuradas en los distintos dispositivos
        End If

    End Sub

    ''' <summary>
    ''' Validates one column of a detail line. TipoResultSet picks the table: 1 shifts, 2
    ''' differentiated shift prices, 3 printers, 4 waiters, 5 series, 6 temporary employee
    ''' clock-ins.
    ''' </summary>
    Protected Overrides Sub ValidarCampoLineas(TipoResultSet As Integer, ByRef Columna As DataColumn, ByRef Registro As DataRow, ByRef Valor As Object, ByRef MsgError As String)
        If TipoResultSet = 1 Then   's_Terminales_Turnos   (Horarios de Turnos)
            If Columna.ColumnName = "Turno" AndAlso Not (New ShiftDescriber(False)).Leer(Turnos.Turno) Then MsgError = Traducs.Traducs.Traduc(8772)
            ' Shift price types must be 1 to 5; the differentiated-price columns below also accept
            ' 0.
            If Columna.ColumnName = "Tipo_Precio" AndAlso (Turnos.Tipo_Precio <= 0 Or Turnos.Tipo_Precio > 5) Then MsgError = Traducs.Traducs.Traduc(6330)    'Tipo de precio incorrecto

        ElseIf TipoResultSet = 2 Then   's_Terminales_Turnos_Diferenciados  (Precios de Turnos Diferenciados)
            ' 0 is accepted here, unlike Tipo_Precio on shift lines.
            If Columna.ColumnName = "Tipo_Precio1" AndAlso (TurnosDifProd.Tipo_Precio1 < 0 Or TurnosDifProd.Tipo_Precio1 > 5) Then MsgError = Traducs.Traducs.Traduc(6330)    'Tipo de precio incorrecto
            If Columna.ColumnName = "Tipo_Precio2" AndAlso (TurnosDifProd.Tipo_Precio2 < 0 Or TurnosDifProd.Tipo_Precio2 > 5) Then MsgError = Traducs.Traducs.Traduc(6330)    'Tipo de precio incorrecto
            If Columna.ColumnName = "Tipo_Precio3" AndAlso (TurnosDifProd.Tipo_Precio3 < 0 Or TurnosDifProd.Tipo_Precio3 > 5) Then MsgError = Traducs.Traducs.Traduc(6330)    'Tipo de precio incorrecto
            If Columna.ColumnName = "Tipo_Precio4" AndAlso (TurnosDifProd.Tipo_Precio4 < 0 Or TurnosDifProd.Tipo_Precio4 > 5) Then MsgError = Traducs.Traducs.Traduc(6330)    'Tipo de precio incorrecto

        ElseIf TipoResultSet = 3 Then   's_Terminales_Impresoras    '... Impresoras Terminales TPV
            If PuedoValidar(Registro, Traducs.Traducs.Traduc(13235), "Codigo_Impresora", "Ruta_Monitor_Cocina") Then
                ' A printer code and a kitchen monitor route cannot both be set, but this fires
                ' only when the printer exists. A missing printer is reported by the
                ' Codigo_Impresora check below instead.
                If ImpresorasTerminal.Codigo_Impresora > 0 AndAlso (New PrintSettings).Leer(ImpresorasTerminal.Codigo_Impresora) AndAlso ImpresorasTerminal.Ruta_Monitor_Cocina <> "" Then
                    ActivaError("")
                End If
            End If

            If PuedoValidar(Registro, Traducs.Traducs.Traduc(13236), "Diseno", "Ruta_Monitor_Cocina") Then
                ' A design and a kitchen monitor route cannot both be set on one printer line.
                If ImpresorasTerminal.Diseno <> "" AndAlso ImpresorasTerminal.Ruta_Monitor_Cocina <> "" Then
                    ActivaError("")
                End If
            End If

            'Impresora auxiliar no existente
            If Columna.ColumnName = "Codigo_Impresora" AndAlso ImpresorasTerminal.Codigo_Impresora > 0 AndAlso Not (New PrintSettings).Leer(ImpresorasTerminal.Codigo_Impresora) Then
                MsgError = Traducs.Traducs.Traduc(8261)      '8261 Impresora no existente
            End If

        ElseIf TipoResultSet = 4 Then   's_Terminales_Camareros
            If Columna.ColumnName = "Empleado" Then
                Dim mEmpleado As New EmployeeMaintenance(False, False)
                ' The employee must exist and be flagged Empleado_Vendedor; the two failures give
                ' different messages.
                If Not mEmpleado.Leer(Camareros.Empleado) Then
                    MsgError = Traducs.Traducs.Traduc(8560)      '8560 Campo no Informado!
                ElseIf Not mEmpleado.EmployeeRow.Empleado_Vendedor Then
                    MsgError = Traducs.Traducs.Traduc(9010)      '9010 Empleado no existente
                End If
            End If

        ElseIf TipoResultSet = 5 Then   's_Series_Terminales_Tpv
            'Controlamos que la impresora sea correcta, una auxiliar no utilizada
            Dim mIdImpresora As Decimal = 0

            ' Only the three printer columns set mIdImpresora. For any other column it stays 0 and
            ' the existence check below is skipped.
            If Columna.ColumnName = "Impresora" Then mIdImpresora = SeriesTerminalTpv.Impresora
            If Columna.ColumnName = "ImpresoraComprobante" Then mIdImpresora = SeriesTerminalTpv.ImpresoraComprobante
            If Columna.ColumnName = "ImpresoraOpcional" Then mIdImpresora = SeriesTerminalTpv.ImpresoraOpcional

            Dim mMsgError As String = ""
            If PuedoValidar(Registro, Columna, "[1]", "Serie", "Terminal") Then
                ' An error needs both a False result and a non-empty mMsgError. A blank Serie
                ' skips the check entirely.
                If SeriesTerminalTpv.Serie.Trim <> "" AndAlso
                 Not zTer_ExisteSerieEnTerminal(SeriesTerminalTpv.Terminal, SeriesTerminalTpv.Serie, mMsgError) AndAlso
                 mMsgError <> "" Then
                    ActivaError(mMsgError)
                End If
            End If

            If PuedoValidar(Registro, Columna, "[2]", "Serie", "TipoMovimiento") Then
                If SeriesTerminalTpv.Serie.Trim <> "" Then
                    Dim mtipoSerie As ModTiposTpv.TipoSerieEnTerminal = SeriesTerminalTpv.TipoMovimiento
                    Dim mFilaSerie As CapaDatos.DsSeriesTpv.SeriesTpvRow = FiscalRegistry.LeerSerieFiltrada(SeriesTerminalTpv.Serie)
                    Dim mFormaPago As Decimal = 0

                    ' Only DesvioFormaPago1 to DesvioFormaPago10 pick a payment slot. Any other
                    ' movement type leaves mFormaPago at 0, and its special type is then looked up
                    ' for 0.
                    Select Case mtipoSerie
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago1
                            mFormaPago = DatosTerminal.Forma_Pago1
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago2
                            mFormaPago = DatosTerminal.Forma_Pago2
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago3
                            mFormaPago = DatosTerminal.Forma_Pago3
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago4
                            mFormaPago = DatosTerminal.Forma_Pago4
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago5
                            mFormaPago = DatosTerminal.Forma_Pago5
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago6
                            mFormaPago = DatosTerminal.Forma_Pago6
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago7
                            mFormaPago = DatosTerminal.Forma_Pago7
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago8
                            mFormaPago = DatosTerminal.Forma_Pago8
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago9
                            mFormaPago = DatosTerminal.Forma_Pago9
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago10
                            mFormaPago = DatosTerminal.Forma_Pago10
                    End Select

                    Dim mTipo As ModTiposTpv.TiposFPEspeciales = PaymentFormNames.TipoDeFormaPagoEspecial(mFormaPago)
                    Dim mMensajeValidacion As String = ""
                    ' Raised only when the validation returns False and also fills a message; a
                    ' False result with an empty message raises nothing.
                    If Not ValidarTipoSerieSegunTipoFormaPagoEspecial(mtipoSerie, mFilaSerie, mMensajeValidacion, mTipo) _
                        AndAlso mMensajeValidacion <> "" Then
                        ActivaError(mMensajeValidacion)
                    End If
                End If
            End If

            'Impresora auxiliar no existente
            If mIdImpresora > 0 AndAlso Not (New PrintSettings).Leer(mIdImpresora) Then
                MsgError = Traducs.Traducs.Traduc(8261)      '8261 Impresora no existente
            End If


            ForzarLanzamientoCambioCabecera()
            Dim mserieActual As String = ""
            ' Applies from the series line the same rule the header applies to the Forma_Pago
            ' slots: a series on DesvioFormaPagoN requires Forma_Pago n to be of type
            ' EntregaCuenta, GiftCard or Propina.
            If PuedoValidar(Registro, Traducs.Traducs.Traduc(21887), "Serie", "TipoMovimiento") Then   'Traducs.Traducs.Traduc(21887)= Formas de Pago)
                mserieActual = SeriesTerminalTpv.Serie
                Dim mTipoFP As ModTiposTpv.TiposFPEspeciales
                Dim mTipoSerieEnTerm As ModTiposTpv.TipoSerieEnTerminal = SeriesTerminalTpv.TipoMovimiento
                ' This range test relies on DesvioFormaPago1 to DesvioFormaPago10 being
                ' consecutive values of TipoSerieEnTerminal; any other movement type skips the
                ' check.
                If mTipoSerieEnTerm >= ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago1 AndAlso
                 mTipoSerieEnTerm <= ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago10 Then

                    Select Case mTipoSerieEnTerm
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago1
                            ' mserieActual is not trimmed here, unlike the Serie tests above, so a
                            ' Serie made only of blanks still triggers this check.
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago1") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago1)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago2
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago2") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago2)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago3
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago3") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago3)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago4
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago4") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago4)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago5
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago5") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago5)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago6
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago6") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago6)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago7
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago7") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago7)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago8
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago8") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago8)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago9
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago9") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago9)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                        Case ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago10
                            If PuedoValidar(DatosTerminal, Traducs.Traducs.Traduc(21887), "Forma_Pago10") AndAlso mserieActual <> "" Then
                                mTipoFP = PaymentFormNames.TipoDeFormaPagoEspecial(DatosTerminal.Forma_Pago10)
                                If Not (mTipoFP = ModTiposTpv.TiposFPEspeciales.EntregaCuenta OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.TarjetaPrepago OrElse
                                        mTipoFP = ModTiposTpv.TiposFPEspeciales.Propina) Then
                                    ActivaError("")
                                    ForzarLanzamientoCambioCabecera()
                                End If
                            End If
                    End Select
                End If  'Fin mtipoSerieEnterm...
            End If
        ElseIf TipoResultSet = 6 Then   'Marcaje temporal de empleados
            ' Equal dates pass; only a start strictly after the end fails.
            If PuedoValidar(Registro, Columna, Traducs.Traducs.Traduc(20551), "Fecha_Inicial", "Fecha_Final") AndAlso
             MarcajeTemporal.Fecha_Inicial > MarcajeTemporal.Fecha_Final Then   ' "La Fecha Inicial no puede ser posterior a la Fecha Final"
                ActivaError("")
            End If

            ' Runs independently of the date-order check, so both errors can be raised for the
            ' same change.
            If PuedoValidar(Registro, Columna, Traducs.Traducs.Traduc(20554), "Fecha_Inicial", "Fecha_Final") AndAlso
             EmpleadoTieneAcceso(MarcajeTemporal.Linea, MarcajeTemporal.Fecha_Inicial, MarcajeTemporal.Fecha_Final) Then
                '"Ya existen marcajes de entrada en la Tienda en las fechas indicadas"
                ActivaError("")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets defaults on a new terminal row. Later assignments override earlier ones, so the module
    ''' blocks, then the unconditional settings, then the store-database block take effect in that
    ''' order.
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef Row As DataRow)
        DatosTerminal.Codigo_Plantilla_Red = 0
        DatosTerminal.Email_Destinatario = ""                                 '8979 Dirección de email del destinatario
        DatosTerminal.Impresora_Auxiliar = False                              '15961 Es impresora auxiliar
        DatosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras = False        '19675 
        DatosTerminal.Destacar_Articulos_En_Cocina = False                    '34598 
        DatosTerminal.Diseno_Avisos_Cocina = ""                               '30400
        DatosTerminal.ImpAux_Imprimir_Aviso_Traspaso = False                  '31906
        DatosTerminal.ImpAux_Diseno_Aviso_Traspaso = ""                       '31906
        DatosTerminal.ImpAux_Imprimir_BaseFF = False                          '33501 Imprimir base Fast Food
        DatosTerminal.TipoOrdenacion_ImpAux = 0                               '30314
        DatosTerminal.Imp_Aux_AgruparPLUS = False                             '4116 Agrupar PLUS
        DatosTerminal.CamarerosTerminal_CamarerosGeneral = 1                  '10309
        DatosTerminal.TipoOrdenacion_Empleados = 1                            '21551
        DatosTerminal.Activar_HoraFeliz = False                               '13326 Activar hora feliz
        DatosTerminal.OmitirPrecio_ActivarDosxUno = False                     '15333 Omitir precio al activar promoción de 2x1
        DatosTerminal.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy = False  '34573
        ' True lets the GS salon rules pass while all five usable salons are 0. Both the
        ' at-least-one-salon check and the default-salon-among-selected check are skipped when
        ' working with all salons.
        DatosTerminal.Trabajar_ConTodosLosSalones = True                      '29265 Trabajar con todos los salones
        DatosTerminal.Salon_Utilizable1 = 0                                   '29370
        DatosTerminal.Salon_Utilizable2 = 0                                   '29370
        DatosTerminal.Salon_Utilizable3 = 0                                   '29370
        DatosTerminal.Salon_Utilizable4 = 0                                   '29370
        DatosTerminal.Salon_Utilizable5 = 0                                   '29370
        DatosTerminal.Imp_Aux_GenerarCambioAlModificarUnidades = False        '31064 GenerarCambioAlModificarUnidades
        If Not AppConfiguration.IsSushiModuleEnabled() Then
            '------------Modulo Sushi-----------------------------------------------------------------------------------------------------------------------------------------------
            DatosTerminal.Mejor_Precio_Cliente = False                                                                '11190 Mejor precio del cliente
            DatosTerminal.Esperar_Avisos_Jalsavelnda = False                                                          '17142 Esperar Avisos Jalsavelnda
            DatosTerminal.Pedir_Motivo_AnulacionesCocina = False                                                      '18784 Pedir Motivo Anulaciones a Cocina
        End If
        ' Clears the GS fields when that result set is not loaded. The same fields are validated
        ' only in CampoCabeceraParaTerminales_Segun_AccesoModuloGS, which runs only when it is
        ' loaded.
        If Not ResultsetCargadoSegunAcceso Then
            '------------Modulo GS--------------------------------------------------------------------------------------------------------------------------------------------
            DatosTerminal.Tipo_Precio_Personal = 0                        '9022 Tipo precio personal
            DatosTerminal.Salon_Defecto = 0                               '8261 Salon Por Defecto
            DatosTerminal.Desactivar_Combinado_Auto = False               '9125 Si esta a False desactiva los combinadores automaticamente en horizontal, vertical y diagonal
            ' y en punto fijo o pantalla completa
            DatosTerminal.NoDesactivar_Combinado_AL_Cerrar_Ticket = False '23967
            DatosTerminal.Visualizar_Nivel_Comandas = False               '9147 Visualizar nivel de comandas
            DatosTerminal.Sistema_Acsesos = 0                             '9170
            DatosTerminal.Pedir_Comensales = False                        '9175 Pedir comensales
            DatosTerminal.Obligatorio_EntrarComensales = False            '18270 Obligatorio EntrarComensales
            DatosTerminal.Activar_Menus_Auto = False                      '9176
            DatosTerminal.Activar_FastFood_Auto = False                 '8910 Activar Fast Food Automático
            DatosTerminal.Activar_Fondo_Espera = False                  '9181 Activar Fondo de Espera
            DatosTerminal.Fondo_Espera_Salon_Imagen = 0                 '9182 Salón por defecto
            DatosTerminal.Fondo_Espera_Tiempo_Activacion = zSQL.FechaMinima()     '9183 Poner default como en BD
            DatosTerminal.Fondo_Espera_Ruta_Imagen = ""                 '9184 Ruta de la imágen
            DatosTerminal.Tiempo_Bloqueo_Automatico = zSQL.FechaMinima()          '9185 Poner default como en BD
            DatosTerminal.Password_Bloqueo = ""                         '9186 Password
            DatosTerminal.No_Cerrar_Turno_Si_Mesa_Con_Saldo = False     '21092 No permitir cerrar caja si hay tickets con SDO sin la FPSDO
            DatosTerminal.Activar_Diseno_Barra = False                  '8772 Manejo de Dise¤os pantalla barra
            DatosTerminal.Diseno_Barra = ""                             '8768 Dise¤o de pantalla barra
            DatosTerminal.AlRecuperar_TicAparcado = 0                   '10334 Al recuperar tic. aparcado"", "Recuperar"
            DatosTerminal.Con_Suplementos = False                       '12178 Con suplementos
            DatosTerminal.Depar_Defecto_Suplementos = 0                 '12178 Departamento por defecto a los suplementos
            DatosTerminal.Peticion_Cambio_Mesas = 0                     'Código solicitud de cambio de mesas
            DatosTerminal.Mantener_PrecioManual_Salon = False           '18515 Mantener Precio Manual Salón
            DatosTerminal.MonitorDeEntrega_Activo = False               '17592 Monitor de entrega activo
            DatosTerminal.Direccion_MonitorDeEntrega = ""               '17602 Dirección monitor de entrega
            DatosTerminal.ImpAux_TipoRecepcionAvisosMonitor = 0         '21648 Tipo de recepción de los avisos al monitor: 0 como config.impresoras, 1 directo, 2 monitor al aguardar.
            DatosTerminal.AvisoBarra_MonitorDeEntrega = 1               '17602 Visualizar en general barra
            DatosTerminal.AvisoMesas_MonitorDeEntrega = 1               '17602 Visualizar en general mesas
        End If

        If Not ResultsetCargadoSegunAcceso_Modulo_Avisos_Entrada Then
            DatosTerminal.Tipo_Precio_SDO = 0                             '10777 
            DatosTerminal.Peticion_FPEnTicketsSDO = False                 '12600 
            DatosTerminal.Forzar_Cliente_Empleado = False                 '16429
        End If

        'AccesoModuloLE----------------------------------------------------
        If Not AppConfiguration.IsLeisureModuleEnabled() Then
            DatosTerminal.Tipo_Precio_Entradas = 0                    '20967 Tipo de precio entradas
            DatosTerminal.Disenyo_Entradas = ""                       '20967 Diseño Entradas
            DatosTerminal.Disenyo_Consumicion = ""                    '20967 Diseño Consumición
            DatosTerminal.Entradas_Para_Todos_Terminales = False      '20967 Entradas para todos los terminales
            ' Start and end both get today's date, so each day begins with equal bounds, and the
            ' stored value depends on the day the terminal is created.
            DatosTerminal.Lunes_HoraInicial = Date.Today              '20967 Lunes horas disponible desde...
            DatosTerminal.Lunes_horaFinal = Date.Today                '20967 Lunes horas disponible hasta...
            DatosTerminal.Martes_HoraInicial = Date.Today             '20967 Martes horas disponible desde...
            DatosTerminal.Martes_HoraFinal = Date.Today               '20967 Martes horas disponible hasta...
            DatosTerminal.Miercoles_HoraInicial = Date.Today          '20967 Miércoles horas disponible desde...
            DatosTerminal.Miercoles_HoraFinal = Date.Today            '20967 Miércoles horas disponible hasta...
            DatosTerminal.Jueves_HoraInicial = Date.Today             '20967 Jueves horas disponible desde...
            DatosTerminal.Jueves_HoraFinal = Date.Today               '20967 Jueves horas disponible hasta...
            DatosTerminal.Viernes_HoraInicial = Date.Today            '20967 Viernes horas disponible desde...
            DatosTerminal.Viernes_HoraFinal = Date.Today              '20967 Viernes horas disponible hasta...
            DatosTerminal.Sabado_HoraInicial = Date.Today             '20967 Sábado horas disponible desde...
            DatosTerminal.Sabado_HoraFinal = Date.Today               '20967 Sábado horas disponible hasta...
            DatosTerminal.Domingo_HoraInicial = Date.Today            '20967 Domingo horas disponible desde...
            DatosTerminal.Domingo_HoraFinal = Date.Today              '20967 Domingo horas disponible hasta...
            DatosTerminal.Texto_Consumicion = ""                      '20967 Texto del diseño encabezado donde se visualizan las consumiciones
            DatosTerminal.Diseno_Guardarropa = ""                     '21228 Diseño Guardarropa
            DatosTerminal.Opcion_PuestaACero_Perchas = 1              '21237 Opción puesta a cero de perchas
            DatosTerminal.Opcion_PuestaACero_Consumiciones = 1        '21237 Opción puesta a cero de consumiciones
        End If
        ' Uses Or, so both configuration calls always run.
        If AppConfiguration.IsVoucherModuleEnabled() Or AppConfiguration.IsPackageFeatureEnabled() Then
            DatosTerminal.Tipo_Agrupacion = 1                         '25570 Tipo de agrupación por defecto
        End If

        If Not ResultsetCargadoSegunAcceso_Modulo_Bonos Then
            DatosTerminal.Numeracion_Vales = 0
            DatosTerminal.Diseno_Vales = ""
            DatosTerminal.Ticket_Regalo_Tda = False   '25980
            DatosTerminal.Diseno_ChequeRegalo = ""   '25980
        End If

        If Not AppConfiguration.IsDeliveryModuleEnabled() Then
            DatosTerminal.Impresora_DocumentosGestion = 0
            DatosTerminal.Serie_Albaranes = ""
        End If        'AccesoModuloDelivery----------------------------------------------------

        ' Cleared only when both the scale and the orders modules are off.
        If Not AppConfiguration.IsScaleModuleEnabled() AndAlso Not AppConfiguration.IsOrdersModuleEnabled() Then
            DatosTerminal.Modo_Balanza = 0                            '29959
        End If

        If Not AppConfiguration.IsFleetModuleEnabled() Then
            'AccesoModuloFlota----------------------------------------------------
            DatosTerminal.Repartidor_PorDefecto = 0                                                                       '17592
            DatosTerminal.No_Cerrar_Turno_Si_Tickets_SDO_Pendientes = False                                               '17602
            DatosTerminal.No_Cerrar_Dia_Si_Tickets_SDO_Pendientes = False                                                 '17602
        End If
        If Not AppConfiguration.IsVoucherModuleEnabled() Then
            DatosTerminal.Diseno_Bonos = ""                                                                                'Incidencia:5854. Pet.par.:9153   
        End If

        DatosTerminal.AvisarSiClienteConTicketsPendientes = False                                                      '17592                           pet.31945

        If AppConfiguration.IsOrdersModuleEnabled() Then
            DatosTerminal.Diseno_Encargos = ""                                                                             '17592                           pet.31945
        End If

        DatosTerminal.BorrarDisplayDespuesDeTicket = False                                    '17592                           pet.31945

        'Importante. Para que cuando se haga un nuevo terminal coga como punto de partida cat
        DatosTerminal.TipoConexionSQLCAT = 1                                                  '10257
        ' Runs for every new terminal, whatever the modules; both SQL connections start with type
        ' 1 and port 60011.
        DatosTerminal.TipoConexionSQLTAC = 1                                                  '10257
        DatosTerminal.PuertoSQLCAT = 60011                                                    '10257
        DatosTerminal.PuertoSQLTAC = 60011                                                    '10257

        DatosTerminal.DesactivarPagoDirectoConsumoPersonal = False '15215
        DatosTerminal.VisualizarEtiquetaComprobanteEnTpv = False   '17592

        ' Runs after every module block above, so on a store database these values replace the
        ' ones set earlier. For example, Tipo_Precio_Personal goes from 0 to 1, Salon_Defecto from
        ' 0 to 1, Password_Bloqueo from "" to "0000", and Trabajar_ConTodosLosSalones from True to
        ' False. Keep this block last or those overrides are lost.
        If AppConfiguration.IsStoreDatabase() Then
            DatosTerminal.Terminal_Bloqueado = False                         '10259 Si el terminal está bloqueado no podrá ni abrir turno ni ninguna operación.
            DatosTerminal.Motivo_Bloqueo = ""                                '29394 Indicar motivos de bloqueos del terminal.
            DatosTerminal.TerminalMasterCaja = 0                             '29793 Terminal paquete maestro
            DatosTerminal.Codigo_Local = 1                                   '10259 Local al que pertenece el terminal
            DatosTerminal.Almacen_Salida = 0                                 '10259
            DatosTerminal.Almacen_Salida_Comandas_Externas = 0               '30154 Almacen de datos salida para las comandas recibidas de otros tpvs
            DatosTerminal.Motivo_Regularizacion = 0                          '10259 Motivo Regularización de Caja o Salida
            DatosTerminal.Impresora_Pedidos_Almacen = 0                      '24588 Impresora de pedidos de la recepción de repartidor para almacén.
            DatosTerminal.MonitorDeEntrega_Activo = False                    '17592 Monitor de entrega activo
            DatosTerminal.Direccion_MonitorDeEntrega = ""                    '17602 Dirección monitor de entrega        
            DatosTerminal.AvisoBarra_MonitorDeEntrega = 1                    '17592 Visualizar en general barra
            DatosTerminal.AvisoMesas_MonitorDeEntrega = 1                    '17592 Visualizar en general mesas
            DatosTerminal.ConCliente_PermitirFacSim = True                   '10259 Con Cliente
            DatosTerminal.ConCliente_PermitirAlbaran = False                 '10259 Con Cliente
            DatosTerminal.ConCliente_PermitirFacAlbaran = False              '10259 Con Cliente
            DatosTerminal.Enviar_Recaudacion_Cierre_Dia = 0                  '10441 Recaudación automática a la tienda asignada al cierre del día
            DatosTerminal.Enviar_Recaudacion_PorEmail_AlCierre = 0           '10833 Recaudación por email al cierre del día
            DatosTerminal.Codigo_Config_Email = 0                            '10833 Recaudación por email al cierre del día
            DatosTerminal.Exportar_Datos_Cierre_Dia = False                  '10441 Recaudación automática a la tienda asignada al cierre del día
            DatosTerminal.Codigo_Plantilla_Export_Datos = 0                  '10441 Recaudación automática a la tienda asignada al cierre del día
            DatosTerminal.Actualizar_Almacen_En_Cierre = False               '10259
            DatosTerminal.Enviar_Datos_Por_Red_AlCierre = False              '9158
            DatosTerminal.Enviar_Datos_Red_Cierre_Turno = False              '10259
            DatosTerminal.Enviar_Datos_Comunicaciones_Cierre = False         '18490
            DatosTerminal.Enviar_Datos_Comunicaciones_Cierre_Turno = False   '31505
            DatosTerminal.Codigo_Plantilla_Com = 0                           '18490
            DatosTerminal.Activar_Menus_Auto = False                         '9176
            DatosTerminal.Activar_FastFood_Auto = False                      '8910
            DatosTerminal.DevoluIVA = False                                  '8929
            DatosTerminal.Esperar_Avisos_Jalsavelnda = False                 '17142 Esperar Avisos Jalsavelnda..
            DatosTerminal.Peticion_FPEnTicketsSDO = False
            ' Must meet the FormaPago_ParaErrores rule: positive and of type EntregaCuenta.
            DatosTerminal.FormaPago_ParaErrores = 1                          '29523
            DatosTerminal.Nombre_Precio1 = ""                                '4326 Nombre alfanumérico precio 1
            DatosTerminal.Nombre_Precio2 = ""                                '4326 Nombre alfanumérico precio 2
            DatosTerminal.Nombre_Precio3 = ""                                '4326 Nombre alfanumérico precio 3
            DatosTerminal.Nombre_Precio4 = ""                                '4326 Nombre alfanumérico precio 4
            DatosTerminal.Nombre_Precio5 = ""                                '4326 Nombre alfanumérico precio 5
            DatosTerminal.Perfil_Plus = 1                                    '14509
            DatosTerminal.Repartidor_PorDefecto = 0                          '25735
            DatosTerminal.Tipo_Precio_SDO = 1                                '10777
            DatosTerminal.Tipo_Precio_Personal = 1                           '9022 Tipo precio personal
            DatosTerminal.DesactivarPagoDirectoConsumoPersonal = False       '15215
            DatosTerminal.Tipo_Precio_Regalo = 1                             '9019 Tipo precio regalo
            DatosTerminal.Depar_Defecto_Suplementos = 0                      '12178 Departamento por defecto a los suplementos
            DatosTerminal.Forma_Pago_Directo_Tarjeta = 0                     '14638
            DatosTerminal.Pedir_Comensales = False                           '9175 Pedir comensales
            DatosTerminal.Obligatorio_EntrarComensales = False               '18270 Obligatorio EntrarComensales
            DatosTerminal.Multiseleccion_Lineas = False                      '1817 Multiselección de líneas
            DatosTerminal.Con_Suplementos = False                            '12178 Con suplementos
            DatosTerminal.No_Cerrar_Dia_Si_Tickets_SDO_Pendientes = False    '17602
            DatosTerminal.No_Cerrar_Turno_Si_Tickets_SDO_Pendientes = False  '17602
            DatosTerminal.Mejor_Precio_Cliente = False                       '11190 Mejor precio del cliente
            DatosTerminal.Mantener_PrecioManual_Barra = False                '18515 Mantener Precio Manual Barra
            DatosTerminal.Mantener_PrecioManual_Salon = False                '18515 Mantener Precio Manual Salón
            DatosTerminal.Pedir_Motivo_Abonos = False                        '10326 Pedir motivo en Abonos
            DatosTerminal.Pedir_Motivo_Invitaciones = False                  '10285 Pedir motivo Invitaciones
            DatosTerminal.Pedir_Motivo_Anulaciones = False                   '10285 Pedir motivo en Anulaciones
            DatosTerminal.Pedir_Motivo_AnulacionesComprobante = False        '10259 Pedir motivo de anulación de comprobante
            DatosTerminal.Pedir_Motivo_AnulacionesCocina = False             '18784 Pedir Motivo Anulaciones a Cocina
            DatosTerminal.VisualizarOpcion_EnviosEmail = False               '10833 Visualizar la opción de envios de emails en terminales TPV
            DatosTerminal.Imp_Aviso_Caja1 = 0                                '8752 Importe aviso contado
            DatosTerminal.Imp_Aviso_Caja2 = 0                                '8752 Importe aviso contado
            DatosTerminal.Imp_Aviso_Caja3 = 0                                '8752 Importe aviso contado
            DatosTerminal.AvisarSiClienteConTicketsPendientes = False        '17592 Avisar No Cobrar SDO
            DatosTerminal.Pedir_Cod_Informativo = False                      '18262
            DatosTerminal.Asignar_CPCli_A_CodInformativo = False             '18262
            DatosTerminal.Activar_Fondo_Espera = False                       '8952 Activar Fondo de Espera
            DatosTerminal.Fondo_Espera_Salon_Imagen = 0                      '8952 Salón por defecto
            DatosTerminal.Fondo_Espera_Tiempo_Activacion = zSQL.FechaMinima()   '8952 Poner default como en BD
            DatosTerminal.Fondo_Espera_Ruta_Imagen = ""                      '8952 Ruta de la imágen
            DatosTerminal.Empleado_Grafico = False                           '9128 Empleado gráfico
            DatosTerminal.Empleados_Solo_Con_Dispositivo = False             '9128 Solo Con Dispositivo
            DatosTerminal.Tiempo_Bloqueo_Automatico = zSQL.FechaMinima()        '9264 Poner default como en BD
            ' Already in the four-digit form that the Password_Bloqueo check pads to.
            DatosTerminal.Password_Bloqueo = "0000"                          '9186 Password
            DatosTerminal.Opcion_AnularApuntesCaja = 1                       '10259 Opción por defecto en Anular apuntes de caja
            DatosTerminal.Salon_Defecto = 1                                  '8952 Salon Por Defecto
            ' With Trabajar_ConTodosLosSalones False and all five usable salons at 0, a new store
            ' terminal does not meet the salon rules in
            ' CampoCabeceraParaTerminales_Segun_AccesoModuloGS. It passes only after a usable
            ' salon equal to Salon_Defecto (1) is chosen or all salons are enabled.
            DatosTerminal.Trabajar_ConTodosLosSalones = False                '29265 Trabajar con todos los salones
            DatosTerminal.Salon_Utilizable1 = 0                              '29370
            DatosTerminal.Salon_Utilizable2 = 0                              '29370
            DatosTerminal.Salon_Utilizable3 = 0                              '29370
            DatosTerminal.Salon_Utilizable4 = 0                              '29370
            DatosTerminal.Salon_Utilizable5 = 0                              '29370
            DatosTerminal.Perfil_ColoresTPV = 0                              '13326 Perfil de colores TPV
            DatosTerminal.Perfil_SuTurno = 0                                 '13326 Tipo de precio de su turno
            DatosTerminal.Activar_Segunda_Pantalla = False                   '21168 Activar Atención Cliente por pantalla
            DatosTerminal.Codigo_Segunda_Pantalla = 0                        '21168 id Atención Cliente por pantalla
            DatosTerminal.ServidorSQLCAT = ""                                '18515 Nombre del servidor SQL de CAT
            DatosTerminal.ServidorSQLTAC = ""                                '18515 Nombre del servidor SQL de TAC
            DatosTerminal.Codigo_Comunicaciones = 0                          '29274 Código Login de comunicaciones de Vending
            DatosTerminal.Codigo_TerminalComunicaciones = 0                  '29274 Código primer terminal que encontraremos de Vending
            DatosTerminal.Vending_TipoCierre = 0                             '29274 Tipo de Cierre: Automático en una hora concreta, manual y by pass
            DatosTerminal.Vending_HoraCierreAutomatico = zSQL.FechaMinima()     '29274 Hora en que se cierra automáticamente
            DatosTerminal.Activar_Diseno_Barra = False                       '8772 Utiliza los dise¤os de pantalla de barra al indiv.
            DatosTerminal.Referencia_TicAparcado = 0                         '10334 Referencia para los tickets aparcados
            DatosTerminal.AlRecuperar_TicAparcado = 1                        '10334 Al recuperar tic. aparcado"", "Recuperar"
        End If
    End Sub

    ''' <summary>
    ''' Checks of the sushi module's header columns. Its columns are flags, so nothing is
    ''' rejected.
    ''' </summary>
    Public Sub CampoCabeceraParaTerminales_Modulo_Sushi(ByRef Columna As DataColumn, ByRef Row As DataRow, ByRef Valor As Object, ByRef MsgError As String)
    End Sub

    ''' <summary>
    ''' Entry notices (LE) module: the delivery price type accepts 0 to 5.
    ''' </summary>
    Public Sub CampoCabeceraParaTerminales_Segun_AccesoModuloLE(ByRef Columna As DataColumn, ByRef Row As DataRow, ByRef Valor As Object, ByRef MsgError As String)
        If Columna.ColumnName = "Tipo_Precio_SDO" AndAlso (DatosTerminal.Tipo_Precio_SDO < 0 Or DatosTerminal.Tipo_Precio_SDO > 5) Then MsgError = Traducs.Traducs.Traduc(6330)    'Tipo de precio incorrecto
    End Sub

    ''' <summary>
    ''' Delivery module: a management documents printer, when given, must exist.
    ''' </summary>
    Public Sub CampoCabeceraParaTerminales_Modulo_Delivery(ByRef Columna As DataColumn, ByRef Row As DataRow, ByRef Valor As Object, ByRef MsgError As String)
        If Columna.ColumnName = "Impresora_DocumentosGestion" AndAlso DatosTerminal.Impresora_DocumentosGestion > 0 AndAlso Not (New PrintSettings).Leer(DatosTerminal.Impresora_DocumentosGestion) Then
            MsgError = Traducs.Traducs.Traduc(8261)      '8261 Impresora no existente
        End If
    End Sub

    ''' <summary>
    ''' Leisure (entries and clock-in) module: the entries price type accepts 0 to 5.
    ''' </summary>
    Public Sub CampoCabeceraParaTerminales_Modulo_Fichaje(ByRef Columna As DataColumn, ByRef Row As DataRow, ByRef Valor As Object, ByRef MsgError As String)
        If Columna.ColumnName = "Tipo_Precio_Entradas" AndAlso (DatosTerminal.Tipo_Precio_Entradas < 0 Or DatosTerminal.Tipo_Precio_Entradas > 5) Then MsgError = Traducs.Traducs.Traduc(6330)    'Tipo de precio incorrecto
    End Sub

    ''' <summary>
    ''' Fleet module: a default delivery person, when given, must exist.
    ''' </summary>
    Public Sub CampoCabeceraParaTerminales_Modulo_Flota(ByRef Columna As DataColumn, ByRef Row As DataRow, ByRef Valor As Object, ByRef MsgError As String)
        If Columna.ColumnName = "Repartidor_PorDefecto" AndAlso DatosTerminal.Repartidor_PorDefecto > 0 AndAlso
            ContarFilas("Repartidores", "Codigo = @Codigo", DatosTerminal.Repartidor_PorDefecto) = 0 Then
            MsgError = "Repartidor inexistente."
        End If
    End Sub

    ''' <summary>
    ''' The series this terminal has for a movement type, or "" when it has none or the series
    ''' lines are not linked.
    ''' </summary>
    Private Function DatosSerie(ByVal TipoMovimiento As Integer) As String
        If Lin(5) Is Nothing Then Return ""
        For Each Fila As CapaDatos.DsTerminales.TerminalesSeriesRow In Lin(5).Select(String.Format("TipoMovimiento = {0}", TipoMovimiento))
            If Not Fila.IsNull("Serie") Then Return Fila.Serie
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The cash-package master of terminal Terminal, 0 when it has none: a terminal that is
    ''' itself subordinate to another cannot be a master.
    ''' </summary>
    Private Function zTer_BuscarMontoTermsInferiores(ByVal Terminal As Decimal) As Decimal
        Dim Fila As CapaDatos.DsTerminales.TerminalesRow = LeerTerminal(Terminal)
        If Fila Is Nothing OrElse Fila.IsNull("TerminalMasterCaja") Then Return 0
        Return Fila.TerminalMasterCaja
    End Function

    ''' <summary>
    ''' How many terminals have Terminal as their cash-package master.
    ''' </summary>
    Private Function zTer_BuscarNumRestriccionesTermInferiores(ByVal Terminal As Decimal) As Integer
        Return ContarFilas("Terminales", "TerminalMasterCaja = @Codigo", Terminal)
    End Function

    ''' <summary>
    ''' False, with the reason in MsgError, when Serie is not a series of the point of sale.
    ''' </summary>
    Private Function zTer_ExisteSerieEnTerminal(ByVal Terminal As Decimal, ByVal Serie As String, ByRef MsgError As String) As Boolean
        If ContarFilas("SeriesTpv", "Serie = @Codigo", Serie.Trim) > 0 Then Return True
        MsgError = String.Format("La serie {0} del terminal {1} no existe.", Serie.Trim, Terminal)
        Return False
    End Function

    ''' <summary>
    ''' A series used for a movement type must exist. False, with the reason in MsgError,
    ''' otherwise.
    ''' </summary>
    Private Function ValidarTipoSerieSegunTipoFormaPagoEspecial(ByVal TipoSerie As ModTiposTpv.TipoSerieEnTerminal, ByVal FilaSerie As CapaDatos.DsSeriesTpv.SeriesTpvRow,
                                                                ByRef MsgError As String, ByVal TipoFormaPago As ModTiposTpv.TiposFPEspeciales) As Boolean
        If FilaSerie Is Nothing Then
            MsgError = String.Format("La serie del tipo de movimiento {0} no existe.", CInt(TipoSerie))
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' True when another cash-opening block of this terminal overlaps the dates given.
    ''' </summary>
    Private Function EmpleadoTieneAcceso(ByVal Linea As Decimal, ByVal FechaInicial As Date, ByVal FechaFinal As Date) As Boolean
        For Each Fila As CapaDatos.DsTerminales.TerminalesBloqueosAperturaCajaRow In Lin(6).Select(String.Format("Linea <> {0}", Linea))
            If Fila.IsNull("Fecha_Inicial") OrElse Fila.IsNull("Fecha_Final") Then Continue For
            If Fila.Fecha_Inicial <= FechaFinal AndAlso FechaInicial <= Fila.Fecha_Final Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' True when some auxiliary printer line sends its notices to a kitchen monitor.
    ''' </summary>
    Private Shared Function HayImpresorasConAvisos() As Boolean
        Using ta As New zTableAdapter
            Return CInt(ta.EjecutarEscalar("SELECT COUNT(*) FROM Terminales_Impresoras_Auxiliares WHERE Ruta_Monitor_Cocina <> ''")) > 0
        End Using
    End Function

    ''' <summary>
    ''' Adds a series line, with no series and no printers, for each movement type.
    ''' </summary>
    Public Sub CrearSeriesPorDefecto()
        For Each Tipo As ModTiposTpv.TipoSerieEnTerminal In [Enum].GetValues(GetType(ModTiposTpv.TipoSerieEnTerminal))
            Dim Fila As CapaDatos.DsTerminales.TerminalesSeriesRow = Lin(5).NewRow
            Fila.Terminal = DatosTerminal.Codigo
            Fila.TipoMovimiento = Tipo
            Fila.Serie = ""
            Fila.Impresora = 0
            Fila.ImpresoraComprobante = 0
            Fila.ImpresoraOpcional = 0
            Lin(5).Rows.Add(Fila)
        Next
    End Sub

#Region "Consultas de terminales"

    Private Shared Sub LeerTerminales(ByVal Tabla As DataTable, ByVal Filtro As String, ByVal ParamArray Valores() As Object)
        Dim Parametros As New List(Of SqlClient.SqlParameter)
        For i As Integer = 0 To Valores.Length - 1
            Parametros.Add(New SqlClient.SqlParameter(If(i = 0, "@Codigo", "@Valor" & i), Valores(i)))
        Next
        Using ta As New zTableAdapter
            ta.FillConParametros(Tabla, "*", "Terminales", Filtro, Parametros, "Codigo")
        End Using
    End Sub

    Private Shared Function ContarFilas(ByVal NombreTabla As String, ByVal Filtro As String, ByVal Codigo As Object) As Integer
        Using ta As New zTableAdapter
            Return CInt(ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM " & NombreTabla & " WHERE " & Filtro,
                                                        New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}))
        End Using
    End Function

    Private Shared Function LeerTerminal(ByVal Terminal As Decimal) As CapaDatos.DsTerminales.TerminalesRow
        Dim Tabla As New CapaDatos.DsTerminales.TerminalesDataTable
        LeerTerminales(Tabla, "Codigo = @Codigo", Terminal)
        If Tabla.Rows.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The condition that keeps the terminals of the locals LocalInicial to LocalFinal, as
    ''' "(Prefijo + Terminal = n OR ...)"; "()" when none has a local in that range.
    ''' </summary>
    Public Shared Function FiltroLocalesTerminales(ByVal LocalInicial As Decimal, ByVal LocalFinal As Decimal, ByVal Prefijo As String) As String
        Dim Tabla As New CapaDatos.DsTerminales.TerminalesDataTable
        LeerTerminales(Tabla, "Codigo_Local >= @Codigo AND Codigo_Local <= @Valor1", LocalInicial, LocalFinal)
        Dim Condiciones As New List(Of String)
        For Each Fila As CapaDatos.DsTerminales.TerminalesRow In Tabla.Rows
            Condiciones.Add(Prefijo & "Terminal = " & Fila.Codigo.ToString(Globalization.CultureInfo.InvariantCulture))
        Next
        Return "(" & String.Join(" OR ", Condiciones) & ")"
    End Function

    ''' <summary>
    ''' The terminals a listing covers: for "'L'" those of the locals Inicial to Final, for "'G'"
    ''' those of the terminal groups Inicial to Final, otherwise the terminals Inicial to Final.
    ''' </summary>
    Public Shared Function ObtenerTerminales(ByVal OpcionListar As String, ByVal Inicial As Decimal, ByVal Final As Decimal) As List(Of Decimal)
        Dim Terminales As New List(Of Decimal)
        Dim Tabla As New DataTable
        Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Inicial", Inicial), New SqlClient.SqlParameter("@Final", Final)}
        Using ta As New zTableAdapter
            Select Case OpcionListar
                Case "'L'"
                    ta.FillConParametros(Tabla, "Codigo AS Terminal", "Terminales", "Codigo_Local >= @Inicial AND Codigo_Local <= @Final", Parametros, "Codigo")
                Case "'G'"
                    ta.FillConParametros(Tabla, "DISTINCT Terminal", "Grupos_De_Terminales_Lineas", "Codigo >= @Inicial AND Codigo <= @Final", Parametros, "Terminal")
                Case Else
                    ta.FillConParametros(Tabla, "Codigo AS Terminal", "Terminales", "Codigo >= @Inicial AND Codigo <= @Final", Parametros, "Codigo")
            End Select
        End Using
        For Each Fila As DataRow In Tabla.Rows
            If Not IsDBNull(Fila("Terminal")) Then Terminales.Add(CDec(Fila("Terminal")))
        Next
        Return Terminales
    End Function

    ''' <summary>
    ''' The terminal's description, "" when it does not exist.
    ''' </summary>
    Public Shared Function ObtenerDescripcionTerminal(ByVal Terminal As Decimal) As String
        Dim Fila As CapaDatos.DsTerminales.TerminalesRow = LeerTerminal(Terminal)
        If Fila Is Nothing OrElse Fila.IsNull("Descripcion") Then Return ""
        Return Fila.Descripcion
    End Function

    ''' <summary>
    ''' The company name the terminal prints on its reports, "" when it does not exist.
    ''' </summary>
    Public Shared Function ObtenerRazonSocialTerminal(ByVal Terminal As Decimal) As String
        Dim Fila As CapaDatos.DsTerminales.TerminalesRow = LeerTerminal(Terminal)
        If Fila Is Nothing OrElse Fila.IsNull("Informes_Nombre_Empresa") Then Return ""
        Return Fila.Informes_Nombre_Empresa
    End Function

    ''' <summary>
    ''' The local the terminal belongs to, 0 when it does not exist.
    ''' </summary>
    Public Shared Function ObtenerCodigoLocal(ByVal Terminal As Decimal) As Decimal
        Dim Fila As CapaDatos.DsTerminales.TerminalesRow = LeerTerminal(Terminal)
        If Fila Is Nothing OrElse Fila.IsNull("Codigo_Local") Then Return 0
        Return Fila.Codigo_Local
    End Function

    ''' <summary>
    ''' The first terminal group that holds the terminal, 0 when none does.
    ''' </summary>
    Public Shared Function ObtenerGrupoTerminal(ByVal Terminal As Decimal) As Decimal
        Using ta As New zTableAdapter
            Dim Grupo As Object = ta.EjecutarEscalarConParametros("SELECT MIN(Codigo) FROM Grupos_De_Terminales_Lineas WHERE Terminal = @Terminal",
                                                                  New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", Terminal)})
            If Grupo Is Nothing OrElse IsDBNull(Grupo) Then Return 0
            Return CDec(Grupo)
        End Using
    End Function

    ''' <summary>
    ''' Every terminal's code and description.
    ''' </summary>
    Public Shared Function TablaTerminales() As DataTable
        Dim Tabla As New DataTable("Terminales")
        Using ta As New zTableAdapter
            ta.Fill(Tabla, "Codigo, Descripcion", "Terminales", "", "Codigo")
        End Using
        Return Tabla
    End Function

    ''' <summary>
    ''' The next number of the terminal's listings: Numeracion_Informes goes up by one and is
    ''' returned. 0 when the terminal does not exist.
    ''' </summary>
    Public Shared Function ObtenerNumeroListado(ByVal Terminal As Decimal) As Decimal
        Dim Fila As CapaDatos.DsTerminales.TerminalesRow = LeerTerminal(Terminal)
        If Fila Is Nothing Then Return 0
        Dim Numero As Decimal = If(Fila.IsNull("Numeracion_Informes"), 0, Fila.Numeracion_Informes) + 1
        Using ta As New zTableAdapter
            ta.EjecutarEscalarConParametros("UPDATE Terminales SET Numeracion_Informes = @Numero WHERE Codigo = @Codigo",
                                            New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Numero", Numero), New SqlClient.SqlParameter("@Codigo", Terminal)})
        End Using
        Return Numero
    End Function

#End Region
End Class
