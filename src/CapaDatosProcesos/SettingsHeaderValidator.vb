' Validates and fills in defaults for the general-settings record, and hands out numbered counters
' kept in that record. The row given to EnlaceTipadoCabecera is stored in SystemSettings.
' ValidarCampoCabecera and ValoresInicialesCabecera read and write only that field, so it must be
' bound before either runs. Validation goes one column at a time: each check fires for the column
' being edited, or for a column pair passed to PuedoValidar, and reports through msgError or
' ActivaError. The shared counter functions build their own instance, read the record with a lock,
' raise one field by one and save it.
Imports Traducs.Traducs

Partial Public Class SettingsHeaderValidator
    Inherits CapaUtil.zMantenimiento

    ''' <summary>
    ''' Typed view of the bound header row; every check and default below goes through it, so it is
    ''' Nothing until EnlaceTipadoCabecera has run.
    ''' </summary>
    Public SystemSettings As CapaDatos.DsParamGenerales.ParamGeneralesRow

    Public Sub New()
        MyBase.New(0)
        ' Binds a new, empty typed ParamGenerales table as the header, so the rows this instance
        ' works on are ParamGeneralesRow and the assignment in EnlaceTipadoCabecera can succeed.
        EnlaceCabecera(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' Implicit narrowing from DataRow to ParamGeneralesRow; a row of any other table type
        ' throws InvalidCastException here rather than later in validation.
        SystemSettings = dr
    End Sub

    ''' <summary>
    ''' Runs once per edited column; most rules test columna.ColumnName so only one applies, and a
    ''' rule reports by assigning msgError. If two rules match the same column, the later assignment
    ''' wins, e.g. Activar_NumerosDeSerie can get the message from the pair rule and then 8258.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef columna As DataColumn, ByRef FilaDatos As DataRow, ByRef valor As Object, ByRef msgError As String)
        ' Not a check: it rewrites the value through CadenaNoNula before anything else reads it,
        ' and never sets msgError.
        If columna.ColumnName = "NIF_EmisorPorDefecto" Then SystemSettings.NIF_EmisorPorDefecto = AppSettings.CadenaNoNula(SystemSettings.NIF_EmisorPorDefecto)

        ' Only the value 3 is refused, and only while abpl() returns False; values 0 and 1, used
        ' by the defaults, always pass.
        If columna.ColumnName = "ActivarReservas" AndAlso SystemSettings.ActivarReservas = 3 AndAlso Not AppConfiguration.abpl() Then
            msgError = Traduc(22409)  '¡Ésta opción solamente está disponible con la Versión Premium!
        End If

        ' Accepted range is 1 to 5, e.g. 0 and 6 fail; the default of 1 set in
        ' ValoresInicialesCabecera passes.
        If columna.ColumnName = "Tipo_Precio_Desglose_Almacen" AndAlso (SystemSettings.Tipo_Precio_Desglose_Almacen > 5 Or SystemSettings.Tipo_Precio_Desglose_Almacen <= 0) Then
            msgError = Traduc(8247)
        End If

        ' The lower bound depends on a runtime flag: 2 when atgp is set, otherwise 3; the upper
        ' bound is always 6. For example, 2 digits passes only with the flag and 7 never passes.
        ' SiguienteNumeroCocina wraps the counter using this same digit count.
        If columna.ColumnName = "Digitos_Numero_Cocina" Then
            Dim Minimo As Decimal
            If AppConfig.RuntimeFlags.atgp Then
                Minimo = 2
            Else
                Minimo = 3
            End If
            If SystemSettings.Digitos_Numero_Cocina < Minimo Or SystemSettings.Digitos_Numero_Cocina > 6 Then
                msgError = Traduc(8248)
            End If
        End If

        ' Val parses the stored value as a number, so text that does not start with digits reads
        ' as 0 and passes; the accepted range is 0 to 5.
        If columna.ColumnName = "Tipo_Precio_Oferta" AndAlso (Val(SystemSettings.Tipo_Precio_Oferta) < 0 Or Val(SystemSettings.Tipo_Precio_Oferta) > 5) Then
            msgError = Traduc(6330)
        End If

        ' Only an upper bound of 6 is enforced; the default of 6 from ValoresInicialesCabecera
        ' sits exactly on it.
        If columna.ColumnName = "Digitos_Cta_Clientes" AndAlso SystemSettings.Digitos_Cta_Clientes > 6 Then
            msgError = Traduc(8249)
        End If

        ' Two to four decimals are allowed for the sale price, e.g. 1 and 5 fail.
        If columna.ColumnName = "Num_Decimales_Precio_Venta" AndAlso (SystemSettings.Num_Decimales_Precio_Venta < 2 Or SystemSettings.Num_Decimales_Precio_Venta > 4) Then
            msgError = Traduc(8250)
        End If

        ' Zero to three decimals are allowed for sale units.
        If columna.ColumnName = "Num_Decimales_Unidades_Venta" AndAlso (SystemSettings.Num_Decimales_Unidades_Venta < 0 Or SystemSettings.Num_Decimales_Unidades_Venta > 3) Then
            msgError = Traduc(8251)
        End If

        ' 0 or a negative value means no article and is accepted. AndAlso short-circuits, so the
        ' article lookup is built and run only for this column with a positive code, and an
        ' unreadable code fails.
        If columna.ColumnName = "Plu_Entregas_Cta_Encargos" AndAlso
            SystemSettings.Plu_Entregas_Cta_Encargos > 0 AndAlso
            (New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)).Leer(SystemSettings.Plu_Entregas_Cta_Encargos) = False Then
            msgError = Traduc(8252)
        End If

        ' The default series is rejected whenever EsSerieBloqueadaFacturas returns True for it.
        If columna.ColumnName = "SerieFacturacion_Por_Defecto" AndAlso SeriesChecker.EsSerieBloqueadaFacturas(SystemSettings.SerieFacturacion_Por_Defecto) Then msgError = Traduc(8254)

        ' Cross-column rule over Tipo_Oferta_SDO and Dto_Oferta with message 6331: offer type 3
        ' needs a discount above zero, e.g. type 3 with 0 fails and type 3 with 5 passes. Other
        ' types ignore the discount.
        If PuedoValidar(FilaDatos, columna, Traduc(6331), New String() {"Tipo_Oferta_SDO", "Dto_Oferta"}) Then
            If SystemSettings.Tipo_Oferta_SDO = 3 AndAlso SystemSettings.Dto_Oferta <= 0 Then
                ActivaError("")
            End If
        End If

        ' Traceability and serial numbers are mutually exclusive: the error is raised only when
        ' both flags are True at once.
        If PuedoValidar(FilaDatos, columna, Traduc(8257), New String() {"Activar_Trazabilidad", "Activar_NumerosDeSerie"}) Then
            If SystemSettings.Activar_Trazabilidad And SystemSettings.Activar_NumerosDeSerie Then
                ActivaError("")
            End If
        End If

        ' Only switching the option off can be refused, and only while HayNumerosDeSerie returns True.
        ' Switching it on is never blocked here.
        If columna.ColumnName = "Activar_NumerosDeSerie" AndAlso Not SystemSettings.Activar_NumerosDeSerie AndAlso HayNumerosDeSerie() Then msgError = Traduc(8258)

        ' As above, only switching traceability off is refused, here while HayLotes returns True.
        If columna.ColumnName = "Activar_Trazabilidad" AndAlso Not SystemSettings.Activar_Trazabilidad AndAlso HayLotes() Then msgError = Traduc(8260)

        ' The three printer columns share one rule and message: 0 means no printer, and any
        ' positive code must be readable through PrintSettings.Leer.
        If columna.ColumnName = "Impresora_Informes" AndAlso SystemSettings.Impresora_Informes > 0 AndAlso (New PrintSettings()).Leer(SystemSettings.Impresora_Informes) = False Then
            msgError = Traduc(8261)
        End If
        If columna.ColumnName = "Impresora_Cajon" AndAlso SystemSettings.Impresora_Cajon > 0 AndAlso (New PrintSettings()).Leer(SystemSettings.Impresora_Cajon) = False Then
            msgError = Traduc(8261)
        End If
        If columna.ColumnName = "CierreCentralizado_ImpresoraInformes" AndAlso SystemSettings.CierreCentralizado_ImpresoraInformes > 0 AndAlso (New PrintSettings()).Leer(SystemSettings.CierreCentralizado_ImpresoraInformes) = False Then
            msgError = Traduc(8261)
        End If


        '---------------------Sincronizacion------------------------- 
        If PuedoValidar(FilaDatos, columna, Traduc(20739), New String() {"Sincronizacion_PuertoAgenteRemoto", "Sincronizacion_Activar"}) Then
            If SystemSettings.Sincronizacion_Activar Then
                ' Valid ports run from 1025 to 65000, e.g. 1024 and 65001 fail; the default of
                ' 9022 passes.
                If SystemSettings.Sincronizacion_PuertoAgenteRemoto <= 1024 OrElse SystemSettings.Sincronizacion_PuertoAgenteRemoto > 65000 Then ActivaError("")
            End If
        End If

        If PuedoValidar(FilaDatos, columna, Traduc(20746), New String() {"Sincronizacion_NombreMaquinaAgente", "Sincronizacion_Activar"}) Then
            If SystemSettings.Sincronizacion_Activar Then
                ' A name made only of spaces counts as empty and is refused while synchronisation
                ' is on.
                If SystemSettings.Sincronizacion_NombreMaquinaAgente.Trim = "" Then ActivaError("")
            End If
        End If

        If PuedoValidar(FilaDatos, columna, Traduc(20747), New String() {"Sincronizacion_IntervaloEnvio", "Sincronizacion_Activar"}) Then
            If SystemSettings.Sincronizacion_Activar Then
                ' Zero is allowed, and so is anything from 15 up; only 1 to 14 is refused, e.g. 10
                ' fails, while 0 and 15 pass. The receive interval below follows the same rule.
                If SystemSettings.Sincronizacion_IntervaloEnvio > 0 And SystemSettings.Sincronizacion_IntervaloEnvio < 15 Then ActivaError("")
            End If
        End If

        If PuedoValidar(FilaDatos, columna, Traduc(20748), New String() {"Sincronizacion_IntervaloRecepcion", "Sincronizacion_Activar"}) Then
            If SystemSettings.Sincronizacion_Activar Then
                If SystemSettings.Sincronizacion_IntervaloRecepcion > 0 And SystemSettings.Sincronizacion_IntervaloRecepcion < 15 Then ActivaError("")
            End If
        End If

        ' Each of the four flag paths must be empty (after Trim) or start with "@", e.g. "@flag"
        ' passes and a plain path fails; all four share message 5813.
        If columna.ColumnName = "Ruta_Bandera_Idioma1" AndAlso SystemSettings.Ruta_Bandera_Idioma1.Trim <> "" AndAlso Not SystemSettings.Ruta_Bandera_Idioma1.StartsWith("@") Then
            msgError = Traduc(5813)
        End If
        If columna.ColumnName = "Ruta_Bandera_Idioma2" AndAlso SystemSettings.Ruta_Bandera_Idioma2.Trim <> "" AndAlso Not SystemSettings.Ruta_Bandera_Idioma2.StartsWith("@") Then
            msgError = Traduc(5813)
        End If
        If columna.ColumnName = "Ruta_Bandera_Idioma3" AndAlso SystemSettings.Ruta_Bandera_Idioma3.Trim <> "" AndAlso Not SystemSettings.Ruta_Bandera_Idioma3.StartsWith("@") Then
            msgError = Traduc(5813)
        End If
        If columna.ColumnName = "Ruta_Bandera_Idioma4" AndAlso SystemSettings.Ruta_Bandera_Idioma4.Trim <> "" AndAlso Not SystemSettings.Ruta_Bandera_Idioma4.StartsWith("@") Then
            msgError = Traduc(5813)
        End If

    End Sub

    ''' <summary>
    ''' Fills in a new record's defaults in three stages whose order matters. First come
    ''' unconditional values, then resets gated by AppConfiguration flags, and last the absg block.
    ''' Because the absg block comes last, it overrides many earlier values, e.g. ActivarReservas 1
    ''' becomes 0, Idioma1_Activo True becomes False and NoHacerFacturasGestion True becomes False.
    ''' Moving it earlier would let the flag-gated blocks win instead.
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef valoresIniciales As DataRow)
        SystemSettings.Opciones_NumeracionInformes = 0
        ' Both labels come from freshly created SyncOptionsB and SyncOptionsA instances, so the
        ' defaults follow whatever those types produce.
        SystemSettings.NuevaNumeracionInformes = (New SyncOptionsB).Label
        SystemSettings.NuevaConfigInformes = (New SyncOptionsA).Label
        SystemSettings.Sincronizacion_Activar = False
        SystemSettings.Sincronizacion_IDBaseDatos = ""
        SystemSettings.Sincronizacion_IPAgenteRemoto = ""
        SystemSettings.Sincronizacion_NombreMaquinaAgente = ""
        ' 9022 is inside the 1025 to 65000 range ValidarCampoCabecera enforces once
        ' synchronisation is switched on.
        SystemSettings.Sincronizacion_PuertoAgenteRemoto = 9022
        SystemSettings.Sincronizacion_TokenAcceso = ""
        SystemSettings.Sincronizacion_IntervaloEnvio = 0
        SystemSettings.Sincronizacion_IntervaloRecepcion = 0
        SystemSettings.Sincronizacion_DescripcionBD = ""
        SystemSettings.Plus_Dtos = False
        SystemSettings.Departamentos_Desglosado = False
        SystemSettings.Plus_Desglosado = False
        SystemSettings.Resumen_Total = False
        SystemSettings.Resumen_Diario = False
        SystemSettings.Traspaso_Hotel = False
        SystemSettings.Facturas_Pendientes = False
        SystemSettings.Tickedts_Agrupados = False
        SystemSettings.InfDepar_Desglosado = False
        SystemSettings.Dias_Semana = False
        SystemSettings.Tipo_Precio_Desglose_Almacen = 1
        SystemSettings.SerieFacturacion_Por_Defecto = ""
        SystemSettings.NoHacerFacturasGestion_SiFechaSistemaDiferente = True
        SystemSettings.SerieCompras_Por_Defecto = ""
        SystemSettings.Plu_Entregas_Cta_Encargos = 0
        SystemSettings.ActivarReservas = 1
        SystemSettings.Activar_NumerosDeSerie = False

        'Por Idioma
        SystemSettings.Idioma1_Activo = True
        ' These fields are cleared only when abnz() is False; when it is True they keep whatever
        ' the row already had, except for the language fields the absg block later overwrites.
        If Not AppConfiguration.abnz() Then
            SystemSettings.Plus_Por_Salones = False
            SystemSettings.Num_Plus_por_Salon = False
            SystemSettings.TotalVentas = False
            SystemSettings.Activar_Idioma_Venta_Carta = False
            SystemSettings.Descripcion_Idioma1 = ""
            SystemSettings.Ruta_Bandera_Idioma1 = ""
            SystemSettings.Idioma2_Activo = False
            SystemSettings.Descripcion_Idioma2 = ""
            SystemSettings.Ruta_Bandera_Idioma2 = ""
            SystemSettings.Idioma3_Activo = False
            SystemSettings.Descripcion_Idioma3 = ""
            SystemSettings.Ruta_Bandera_Idioma3 = ""
            SystemSettings.Idioma4_Activo = False
            SystemSettings.Descripcion_Idioma4 = ""
            SystemSettings.Ruta_Bandera_Idioma4 = ""

            SystemSettings.Activar_Demo_Vending = False
            SystemSettings.Activar_Demo_Jalsavelnda = False
            SystemSettings.Diseno_Reservas_Hosteleria = ""
        End If

        If Not AppConfiguration.abnk() Then
            SystemSettings.Num_Comanda_SDO = 0
            SystemSettings.Tipo_Oferta_SDO = 0
            SystemSettings.Tipo_Precio_Oferta = 0
            SystemSettings.Dto_Oferta = 0
            SystemSettings.Aplicar_OfertaSDO_En_Tickets = False
            SystemSettings.Usar_DirecTel_En_Comandas_SDO = False
            SystemSettings.UnificarClientesSDO = False
        End If

        If Not AppConfiguration.abnl() Then
            SystemSettings.Numero_Consumiciones = 0
        End If

        ' Unlike most blocks here, this one runs when a flag is set: either aboe() or the package
        ' feature switches traceability and the green dot in sales off.
        If AppConfiguration.aboe() Or AppConfiguration.IsPackageFeatureEnabled() Then
            SystemSettings.Activar_Trazabilidad = False
            SystemSettings.Punto_Verde_En_Ventas = False
        End If

        If Not AppConfiguration.abnm() Then
            ' Cost and profit in sales default to visible here when abnm() is False, but the absg
            ' block later sets both to False.
            SystemSettings.Visualizar_Beneficio_EnVenta = True
            SystemSettings.Visualizar_Coste_EnVenta = True
        End If

        If Not AppConfiguration.aboe() Then
            SystemSettings.Control_Acceso_Clientes = False
            SystemSettings.Plus_Productos_Servicios = False
            SystemSettings.Productos_Servicios_Empleados = False
            SystemSettings.NoVerderBonos_SinClienteAsignado = False
            SystemSettings.PreguntarEnviarEmail_AlCrearCliente_Pel = False
        End If
        If Not AppConfiguration.IsPackageFeatureEnabled() Then
            SystemSettings.Detalle_PlusTyC = False
        End If

        If AppConfiguration.IsPackageFeatureEnabled() Or AppConfiguration.aboa() Then
            SystemSettings.Seguimiento_Articulo = False
            SystemSettings.InfPlus_Desglosados = False
        End If

        If AppConfiguration.abnz() Or AppConfiguration.abod() Then
            SystemSettings.AvisarEnTpv_StockNegativo = False
            SystemSettings.Traspasos = False
            SystemSettings.Traspasos_Mesas = False
        End If

        ' Runs only when none of the three conditions holds: package feature, aboa() and aboe().
        If Not AppConfiguration.IsPackageFeatureEnabled() And Not AppConfiguration.aboa() And Not AppConfiguration.aboe() Then
            SystemSettings.NoSumarImporteEnCaja_ValesRecibidos = False
        End If

        ' Set unconditionally, and set again to 0 in the absg block.
        SystemSettings.MultiCajon = 0

        If Not AppConfiguration.abod() Then
            SystemSettings.PedirFechaEncargosPan = False
            SystemSettings.Descripcion_ACuenta = ""
        End If
        ' Cleared only when both abnz() and abod() are False.
        If Not AppConfiguration.abnz() And Not AppConfiguration.abod() Then
            SystemSettings.EnDivisionDeMesas_Tpv = 0
            SystemSettings.EnSeparacionDeMesas_Tpv = 0
        End If

        '-----------------------Teclas Plu tactil---------------------
        SystemSettings.Color_Tecla_Base = CInt("&H" & "00A5B9C3")
        SystemSettings.Color_Tecla_Texto = CInt("&H" & "00212121")

        '----------------------------------------------------
        SystemSettings.NumeroReferenciaAnulaciones = 0

        SystemSettings.NumComandaWeblink = 0

        '###############################
        '2014 y Superiores.
        '###############################

        If AppConfiguration.absg() Then
            'Parámetros Terminal - General 
            SystemSettings.Sincronizacion_Activar = False
            ' Each new record gets its own upper-case GUID as the synchronisation database id, so
            ' two records initialised separately never share one.
            SystemSettings.Sincronizacion_IDBaseDatos = Guid.NewGuid.ToString.ToUpper
            ' The description is the translated format string 20759 filled with the local time at
            ' creation, in year/month/day and 24-hour form.
            SystemSettings.Sincronizacion_DescripcionBD = String.Format(Traduc(20759), DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss"))

            SystemSettings.Sincronizacion_IPAgenteRemoto = ""
            SystemSettings.Sincronizacion_NombreMaquinaAgente = ""
            SystemSettings.Sincronizacion_PuertoAgenteRemoto = 9022
            SystemSettings.Sincronizacion_TokenAcceso = ""
            SystemSettings.Sincronizacion_IntervaloEnvio = 0
            SystemSettings.Sincronizacion_IntervaloRecepcion = 0
            SystemSettings.Inicio_Cta_Clientes = "430"
            SystemSettings.Inicio_Cta_Proveedores = "400"
            ' Six digits for both account lengths, the maximum that the Digitos_Cta_Clientes rule
            ' accepts.
            SystemSettings.Digitos_Cta_Clientes = 6
            SystemSettings.Digitos_Cta_Proveedores = 6
            SystemSettings.Impresora_Informes = 0
            SystemSettings.Impresora_Cajon = 0
            SystemSettings.Informes_Codigo_Desc = 2 ' 1:Codigo 2:Codigo y Desc 3: Desc
            SystemSettings.Hora_Informes = True
            SystemSettings.Impresora_CintaControl = 0
            SystemSettings.Usar_ParamGeneral_ParamTerminal = 2
            SystemSettings.SerieCompras_Por_Defecto = ""
            SystemSettings.Omitir_Unid_Act_Almacen = False
            SystemSettings.Tipo_Control_Stock = 2
            SystemSettings.AvisarEnTpv_StockNegativo = False
            SystemSettings.Act_Stock_Recibir_Comunicaciones = False
            SystemSettings.Activar_Trazabilidad = False
            SystemSettings.Punto_Verde_En_Compras = False
            SystemSettings.Punto_Verde_En_Ventas = False
            SystemSettings.Activar_NumerosDeSerie = False
            SystemSettings.PrecioCosteBeneficio_PorArticulo_PorAlmacen = 1
            SystemSettings.PrecioCosteAlbaCompra_PorArticulo_PorAlmacen = 1
            SystemSettings.Visualizar_Unidades_EnComprobacionStock = False
            SystemSettings.Exportar_ComprobacionStock = 0
            SystemSettings.EntradaCiegaAlbaC = False
            SystemSettings.Activar_Fidelizacion = False
            SystemSettings.Activar_Idiomas_EnDocumentos = False


            SystemSettings.Activar_Demo_Vending = False
            SystemSettings.Activar_Demo_Jalsavelnda = False
            SystemSettings.Activar_Demo_SyleNex = False


            SystemSettings.TipoActualizacionAutomaticaDatosRed = 0
            SystemSettings.ActivarReservas = 0
            ' Both table times use the same fixed day and differ only by 30 minutes of time of
            ' day.
            SystemSettings.Tiempo_Apertura_Mesas_Anterior = New DateTime(1990, 1, 1, 1, 30, 0)
            SystemSettings.Tiempo_Cierre_Mesas = New DateTime(1990, 1, 1, 2, 0, 0)
            SystemSettings.Diseno_Reservas_Hosteleria = ""


            ' 0: No actualizar automáticamente. 1: Actualizar precios existentes automáticamente. 2: Actualizar automáticamente precios y formatos y icrementar la versión del documento (para que se actualice automáticamente en las terminales). 
            SystemSettings.TipoActualizacionDocumentosComu = 0
            SystemSettings.Precio_Mitades_Fastfood = 0

            SystemSettings.Numero_Consumiciones = 0

            SystemSettings.Avisar_Salida_Handy = 0

            SystemSettings.EnSeparacionDeMesas_Tpv = 0
            SystemSettings.EnDivisionDeMesas_Tpv = 0

            SystemSettings.MultiCajon = 0

            SystemSettings.NoHacerFacturasGestion_SiFechaSistemaDiferente = False
            SystemSettings.SerieFacturacion_Por_Defecto = ""

            'Documentos. Visualizar coste en las ventas
            SystemSettings.Visualizar_Coste_EnVenta = False
            SystemSettings.Visualizar_Beneficio_EnVenta = False

            SystemSettings.Control_Numeracion_Vales = False
            SystemSettings.NoSumarImporteEnCaja_ValesRecibidos = False
            SystemSettings.Plu_Entregas_Cta_Encargos = 0
            SystemSettings.PedirFechaEncargosPan = False
            SystemSettings.Descripcion_ACuenta = ""

            SystemSettings.NoVerderBonos_SinClienteAsignado = False
            SystemSettings.PreguntarEnviarEmail_AlCrearCliente_Pel = False

            'Sistemas SDO
            SystemSettings.Num_Comanda_SDO = 0
            SystemSettings.Tipo_Oferta_SDO = 0
            SystemSettings.Tipo_Precio_Oferta = 0
            SystemSettings.Dto_Oferta = 0
            SystemSettings.Aplicar_OfertaSDO_En_Tickets = False
            SystemSettings.Usar_DirecTel_En_Comandas_SDO = False
            SystemSettings.UnificarClientesSDO = False


            SystemSettings.Plus_Productos_Servicios = False
            SystemSettings.Departamentos_Personal = False
            SystemSettings.Departamento_Ventas = False
            SystemSettings.Plus_Venta = False
            SystemSettings.Plus_Personal = False
            SystemSettings.Plus_Depar_Personal = False
            SystemSettings.Plus_Depar_Venta = False
            SystemSettings.Opc_Consumiciones = False
            SystemSettings.Plus_Por_Salones = False
            SystemSettings.Facturas_Albaranes = False
            SystemSettings.InfDepar_Ventas = False
            SystemSettings.InfDepar_Personal = False
            SystemSettings.InfPlus_Venta = False
            SystemSettings.InfPlus_Personal = False
            SystemSettings.InfPlus_Depar_Ventas = False
            SystemSettings.InfPlus_Depar_Personal = False
            SystemSettings.InfPlus_Desglosados = False
            SystemSettings.Seguimiento_Articulo = False
            SystemSettings.Personal = False
            SystemSettings.Suplementos = False
            SystemSettings.Menus = False
            SystemSettings.FastFood = False
            SystemSettings.Albaranes = False
            SystemSettings.Packs = False
            SystemSettings.InvitacionesMotivos = False
            SystemSettings.CajaTerminales = False
            SystemSettings.InvitacionesMotivosAgrupado = False
            SystemSettings.DiferenciaPrecios = False
            SystemSettings.LineasDetalle_CajonAutom = False
            SystemSettings.Aperturas_Cajon = False
            SystemSettings.Num_AperturasCajon_Detallado = False
            SystemSettings.Margenes = False
            SystemSettings.Comisiones = False
            SystemSettings.Comisiones_Plus = False
            SystemSettings.Mesas = False
            SystemSettings.TotalVentas = False
            SystemSettings.Num_Plus_por_Salon = False
            SystemSettings.Propinas = False
            SystemSettings.Caja_Fra_Detallado = False
            SystemSettings.Doc_Empleado_Resumido = False
            SystemSettings.Num_DiasSemana = False
            ' TotalVentas is also assigned earlier in this block; both assignments store False.
            SystemSettings.TotalVentas = False
            SystemSettings.DocumentosConComprobante = False
            SystemSettings.Traspasos = False
            SystemSettings.Traspasos_Mesas = False

            SystemSettings.CierreCentralizado_HoraInformes = False
            SystemSettings.CierreCentralizado_ImpresionDINA4 = False
            SystemSettings.CierreCentralizado_ImpresoraInformes = 0
            SystemSettings.CierreCentralizado_ListarInformesPor = 0

            SystemSettings.Control_Acceso_Clientes = False

            'Por Idioma
            SystemSettings.Activar_Idioma_Venta_Carta = False
            ' Here all four languages start inactive with empty descriptions and paths; empty
            ' paths pass the "@" rule in ValidarCampoCabecera.
            SystemSettings.Idioma1_Activo = False
            SystemSettings.Idioma2_Activo = False
            SystemSettings.Idioma3_Activo = False
            SystemSettings.Idioma4_Activo = False
            SystemSettings.Ruta_Bandera_Idioma1 = ""
            SystemSettings.Ruta_Bandera_Idioma2 = ""
            SystemSettings.Ruta_Bandera_Idioma3 = ""
            SystemSettings.Ruta_Bandera_Idioma4 = ""
            SystemSettings.Descripcion_Idioma1 = ""
            SystemSettings.Descripcion_Idioma2 = ""
            SystemSettings.Descripcion_Idioma3 = ""
            SystemSettings.Descripcion_Idioma4 = ""

            'Teclas Plu tactil
            SystemSettings.Color_Tecla_Base = CInt("&H" & "00C6DAE4")
            SystemSettings.Color_Tecla_Texto = CInt("&H" & "00212121")

            'Personalización de informes
            SystemSettings.Agrupacion_Plus = False
            SystemSettings.Abc_Plus = True
            SystemSettings.Plus_Empleados = True
            SystemSettings.Departamentos_General = True
            SystemSettings.IvaAbonos = True
            SystemSettings.ABC_PlusDepartamentos = True
            SystemSettings.Plus_General = True
            SystemSettings.Plus_Depar_General = True
            SystemSettings.Departamentos_Empleados = True

        End If
    End Sub

    ''' <summary>
    ''' True while some article holds serial numbers, so the option cannot be switched off.
    ''' </summary>
    Private Shared Function HayNumerosDeSerie() As Boolean
        ' Any row in NSerie_Lineas counts, so the option cannot be switched off while even one
        ' serial-number line exists. A new adapter is opened and disposed on each call, so the
        ' count runs every time the column is validated as off.
        Using ta As New CapaUtil.zTableAdapter
            Return CInt(ta.EjecutarEscalar("SELECT COUNT(*) FROM NSerie_Lineas")) > 0
        End Using
    End Function

    ''' <summary>
    ''' True while some article holds lots, so traceability cannot be switched off.
    ''' </summary>
    Private Shared Function HayLotes() As Boolean
        Using ta As New CapaUtil.zTableAdapter
            ' Same pattern over Lotes_Lineas: a single lot line is enough to refuse switching
            ' traceability off.
            Return CInt(ta.EjecutarEscalar("SELECT COUNT(*) FROM Lotes_Lineas")) > 0
        End Using
    End Function

    ''' <summary>
    ''' Takes the next value of a counter kept in the general parameters: the record is read with
    ''' its lock, the counter goes up by one and is saved. 0 when the record cannot be read.
    ''' </summary>
    Private Shared Function SiguienteContador(ByVal Incrementar As Func(Of CapaDatos.DsParamGenerales.ParamGeneralesRow, Decimal)) As Decimal
        ' A separate instance is used so reading, locking and saving the record do not disturb the
        ' caller's bound row. The lambda both changes the row and returns the new value before
        ' Grabar stores it. A result of 0 means the read failed; with a non-negative stored
        ' counter, the lambdas below return 1 or more.
        Dim Parametros As New SettingsHeaderValidator
        If Not Parametros.LeerConBloqueo(False, 1) Then Return 0
        Dim Numero As Decimal = Incrementar(Parametros.SystemSettings)
        Parametros.Grabar(False, True, True, True)
        Return Numero
    End Function

    ''' <summary>
    ''' The next reference number for cancellations.
    ''' </summary>
    Public Shared Function SiguienteReferenciaAnulaciones() As Decimal
        Return SiguienteContador(Function(Fila)
                                     ' A null counter is read as 0, so the first call on a fresh
                                     ' record returns 1.
                                     Fila.NumeroReferenciaAnulaciones = If(Fila.IsNull("NumeroReferenciaAnulaciones"), 0, Fila.NumeroReferenciaAnulaciones) + 1
                                     Return Fila.NumeroReferenciaAnulaciones
                                 End Function)
    End Function

    ''' <summary>
    ''' The next kitchen order number. It starts again at 1 once it no longer fits in
    ''' Digitos_Numero_Cocina digits.
    ''' </summary>
    Public Shared Function SiguienteNumeroCocina() As Decimal
        Return SiguienteContador(Function(Fila)
                                     Dim Numero As Decimal = If(Fila.IsNull("Numero_Cocina"), 0, Fila.Numero_Cocina) + 1
                                     ' A null digit count reads as 0, and 0 turns the wrap-around
                                     ' off entirely, so the number then only grows.
                                     Dim Digitos As Integer = If(Fila.IsNull("Digitos_Numero_Cocina"), 0, CInt(Fila.Digitos_Numero_Cocina))
                                     ' The wrap threshold is 10 to the power of the digit count,
                                     ' e.g. with 3 digits a stored 999 becomes 1000, which reaches
                                     ' 1000 and restarts at 1; a stored 998 simply becomes 999.
                                     If Digitos > 0 AndAlso Numero >= CDec(Math.Pow(10, Digitos)) Then Numero = 1
                                     Fila.Numero_Cocina = Numero
                                     Return Numero
                                 End Function)
    End Function

End Class
