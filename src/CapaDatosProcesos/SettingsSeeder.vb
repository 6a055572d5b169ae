' Creates the starting records that a fresh database needs: general settings record 1, a first
' employee with code 1, and a terminal keyed by zClsAplicacion.TerminalPorDefecto. SeedDefaults
' runs the three creators in a fixed order. Each creator reads first and only fills in and saves a
' new record when nothing is found, so running it again leaves existing data alone. The one
' exception is that an existing general record gets a fresh synchronization ID when its ID is
' empty. Every save goes through GrabarRegistro, which appends the failure text to the shared
' msTextoDebug and lets seeding carry on. Terminal creation may first show a yes/no dialog that
' can change the application's default terminal to 1.
#Region "Imports"
Imports System.Web
Imports System.Windows.Forms
Imports CapaUtil
Imports CapaUtil.zExcepcion
Imports CapaUtil.zSQL
Imports Traducs.Traducs

#End Region

Partial Public Class SettingsSeeder

#Region "Declaraciones Locales"

    'Variables para Debug
    Private Shared msTextoDebug As String

#End Region

#Region "Métodos Públicos"

    ''' <summary>
    ''' Creates whatever is missing of the initial configuration: the general parameters, the
    ''' default employee and the default terminal.
    ''' </summary>
    Public Shared Sub SeedDefaults()
        ' Passing False means an existing general record only gets a new synchronization ID when
        ' its stored ID is Nothing or empty; a filled-in ID is kept. The general settings are
        ' handled before the employee and terminal records.
        CrearConfiguracionGeneral(False)
        ' Runs after the general settings step, whatever that step's save returned, because
        ' GrabarRegistro only records failures in msTextoDebug and does not stop the sequence.
        CrearEmpleadoPorDefecto()
        ' Runs last. This step can open dialogs, so calling SeedDefaults can block until the user
        ' answers when no terminal exists and the default terminal code is not 1.
        CrearTerminalPorDefecto()
    End Sub

    ''' <summary>
    ''' Crear registros configuración inicial
    ''' </summary>
    Private Shared Sub CrearConfiguracionGeneral(ByVal pbNuevoIdSincronizacion As Boolean)
        ' The single general settings record uses key 1. Leer returns a Boolean, and False sends
        ' the code down the branch that creates and fills a brand-new record. In both branches the
        ' record is released by Desbloquear at the end of the method.
        Dim lcGeneral As New SettingsHeaderValidator
        ' Used only in the new-record branch. Twelve option slots are switched off on it, and then
        ' its Label text is stored in NuevaNumeracionInformes.
        Dim lcNumInf As New SyncOptionsB
        ' Gets no SetOption call anywhere here. NuevaConfigInformes therefore receives whatever
        ' Label a freshly constructed instance produces.
        Dim lcNumInfConfig As New SyncOptionsA

        'Crear registro para configuración de almacen
        If Not lcGeneral.Leer(1) Then
            ' Prepares an unsaved record with key 1. Nothing reaches storage until GrabarRegistro
            ' is called after the With block.
            lcGeneral.Nuevo(1)

            ' Every column is given an explicit starting value. Almost all report and feature
            ' switches start as False. The numeric selectors start at small codes such as 0, 1 or
            ' 2, whose meanings are defined by the code that reads them.
            With lcGeneral.SystemSettings
                'Inicializar al crear un nuevo registro
                .Tipo_Precio_Desglose_Almacen = 1
                .Abc_Plus = False
                .ABC_PlusDepartamentos = False
                .Plus_Dtos = False
                .Plus_Empleados = False
                .Departamento_Ventas = False
                .Departamentos_Personal = False
                .Departamentos_General = False
                .Departamentos_Desglosado = False
                .Plus_Venta = False
                .Plus_Personal = False
                .Plus_General = False
                .Plus_Depar_Venta = False
                .Plus_Depar_Personal = False
                .Plus_Depar_General = False
                .Plus_Desglosado = False
                .Nombre_Impuesto_Largo = "I.V.A."
                .Nombre_Impuesto_Corto = "IVA"
                .Apuntes_Caja = False
                .Tickets_Barra = False
                .Tickets_Mesas = False
                .Facturas_Albaranes = False
                .Resumen_Total = False
                .InfDepar_Ventas = False
                .InfDepar_Personal = False
                .InfDepar_General = False
                .InfPlus_Venta = False
                .InfPlus_Personal = False
                .InfPlus_General = False
                .InfPlus_Depar_Ventas = False
                .InfPlus_Depar_Personal = False
                .InfPlus_Depar_General = False
                .Horas = False
                .Detalle_Horas = False
                .Articulos_Horas = False
                .Seguimiento_Articulo = False
                .Anulaciones = False
                .Empleados = False
                .Resumen_Diario = False
                .Total_Ventas = False
                .Arqueo_Caja = False
                .Abonos = False
                .Comisiones = False
                .Comisiones_Plus = False
                .Traspaso_Hotel = False
                .Mesas = False
                .Facturas_Pendientes = False
                .Invitaciones = False
                .Personal = False
                .Propinas = False
                .Invitaciones_Mesas = False
                .InvitacionesMotivos = False
                .InvitacionesMotivosAgrupado = False
                .Menus = False
                .FastFood = False
                .Tickedts_Agrupados = False
                .Descuentos = False
                .Resumen_Iva = False
                .InfPlus_Empleados = False
                .Plus_Descuentos = False
                .Tickets_Empleados = False
                .InfAbc_Plus = False
                .Combinados = False
                .Agrupacion_Plus = False
                .Packs = False
                .InfDepar_Desglosado = False
                .InfPlus_Desglosados = False
                .Dias_Semana = False
                .Anulaciones_Mesas = False
                ' The date part of both literals is fixed at 1/1/1990, so only the time of day
                ' differs between the two values: 01:30 here and 02:00 on the next line.
                .Tiempo_Apertura_Mesas_Anterior = #1/1/1990 1:30:00 AM#
                .Tiempo_Cierre_Mesas = #1/1/1990 2:00:00 AM#
                .Impresora_Informes = 0
                .Impresora_Cajon = 0
                ' The terminal seed sets its own Informes_Codigo_Desc to the same 2. Its
                ' Hora_Informes, however, is False, while the general record sets it True.
                .Informes_Codigo_Desc = 2
                .Hora_Informes = True
                .Impresora_CintaControl = 0
                ' This is one of several numeric selectors whose codes are interpreted elsewhere.
                ' New installations start at 2, the same value used for Tipo_Control_Stock below.
                .Usar_ParamGeneral_ParamTerminal = 2
                .Numero_Cocina = 0
                .Digitos_Numero_Cocina = 3
                .Agrupacion1 = ""
                .Agrupacion2 = ""
                .Agrupacion3 = ""
                .Omitir_Unid_Act_Almacen = False
                .Tipo_Control_Stock = 2
                .AvisarEnTpv_StockNegativo = False
                .NoSumarImporteEnCaja_ValesRecibidos = False
                .Act_Stock_Recibir_Comunicaciones = False
                .Activar_Fidelizacion = False
                .Facturas_Rectificativas = False
                .Num_Comanda_SDO = 0
                .Tipo_Oferta_SDO = 1
                .Tipo_Precio_Oferta = 0
                .Dto_Oferta = 0
                .Aplicar_OfertaSDO_En_Tickets = False
                .Usar_DirecTel_En_Comandas_SDO = False
                .UnificarClientesSDO = False
                .Al_Cerrar_Dia_Con_Turno = 1
                .Al_Cerrar_Dia_Sin_Turno = 1
                .Precio_Mitades_Fastfood = 1
                ' The account prefixes are stored as text, so their leading digits are kept
                ' exactly. The digit counts on the following lines are separate numbers, both
                ' starting at 6.
                .Inicio_Cta_Clientes = "430"
                .Inicio_Cta_Proveedores = "400"
                .Digitos_Cta_Clientes = 6
                .Digitos_Cta_Proveedores = 6
                .Albaranes = False
                .Caja_Fra_Detallado = False
                .Abonos_Documentos = False
                .Activar_Trazabilidad = False
                .Punto_Verde_En_Compras = False
                .Punto_Verde_En_Ventas = False
                .PrecioCosteBeneficio_PorArticulo_PorAlmacen = 1
                .PrecioCosteAlbaCompra_PorArticulo_PorAlmacen = 1
                ' The decimal counts come from zDecimales constants rather than literals, so
                ' changing those constants changes what every new installation starts with.
                .Num_Decimales_Precio_Venta = zDecimales.PrecioParaTotal
                .Num_Decimales_Unidades_Venta = zDecimales.Uds
                .Control_Numeracion_Vales = False
                .SerieFacturacion_Por_Defecto = ""
                .NoHacerFacturasGestion_SiFechaSistemaDiferente = True
                .SerieCompras_Por_Defecto = ""
                .Plu_Entregas_Cta_Encargos = 0
                .Activar_NumerosDeSerie = False
                .Numero_Consumiciones = 0
                .Tipo_Impresion_Informes = 1
                .CierreCentralizado_HoraInformes = False
                .CierreCentralizado_ImpresionDINA4 = False
                .CierreCentralizado_ImpresoraInformes = 0
                .CierreCentralizado_ListarInformesPor = 1
                .Suplementos = False
                .Aperturas_Cajon = False
                .Proporciones = False
                .Margenes = False
                .Doc_Empleado_Resumido = False
                .Consumiciones = False
                .Entradas_RelacionesPublicas = False
                .Opc_Consumiciones = False
                .Visualizar_Beneficio_EnVenta = True
                .Visualizar_Coste_EnVenta = True
                .Visualizar_Unidades_EnComprobacionStock = True
                .Control_Acceso_Clientes = False
                .Avisar_Salida_Handy = 0
                .Plus_Productos_Servicios = False
                .Productos_Servicios_Empleados = False
                .Exportar_ComprobacionStock = 0
                .Detalle_PlusTyC = False
                .Plus_Por_Salones = False
                .Num_Plus_por_Salon = False
                .Num_DiasSemana = False
                .Num_AperturasCajon_Detallado = False
                .TotalVentas = False
                .IvaAbonos = False
                ' Only the first of the four language slots starts active. Every description and
                ' flag path for the four slots starts as an empty string.
                .Idioma1_Activo = True
                .Idioma2_Activo = False
                .Idioma3_Activo = False
                .Idioma4_Activo = False
                .Descripcion_Idioma1 = ""
                .Descripcion_Idioma2 = ""
                .Descripcion_Idioma3 = ""
                .Descripcion_Idioma4 = ""
                .Ruta_Bandera_Idioma1 = ""
                .Ruta_Bandera_Idioma2 = ""
                .Ruta_Bandera_Idioma3 = ""
                .Ruta_Bandera_Idioma4 = ""
                .Activar_Idioma_Venta_Carta = False
                .CajaTerminales = False
                .Activar_Idiomas_EnDocumentos = False
                .Departamentos_Empleados = False
                .InfDepartamentos_Empleados = False
                .DiferenciaPrecios = False
                .Opcion_Buscador = 1
                .Comisiones_Plus_Repartidores = False
                .Comisiones_Repartidores = False
                .Activar_Demo_Vending = False
                .Activar_Demo_Jalsavelnda = False
                .NoVerderBonos_SinClienteAsignado = False
                .MultiCajon = 0
                .EntradaCiegaAlbaC = False
                .PedirFechaEncargosPan = False
                .Descripcion_ACuenta = "A CTA."
                .Diseno_Reservas_Hosteleria = ""
                .EnPlus_HeredarColorDepar = False
                .Traspasos = False
                .Traspasos_Mesas = False
                .LineasDetalle_CajonAutom = False
                .Color_Tecla_Base = 13032164
                .Color_Tecla_Texto = 2171169
                .NoAbrirCaja_SiFechaSiatemaDiferente = True
                .EmpleadosCierres = False
                .PreguntarEnviarEmail_AlCrearCliente_Pel = False
                .DocumentosConComprobante = False
                .EnDivisionDeMesas_Tpv = 0
                .EnSeparacionDeMesas_Tpv = 0
                ' Unlike most neighbouring switches, which are Boolean False, this one is stored
                ' as the number 1.
                .ActivarReservas = 1

                .Opciones_NumeracionInformes = 0
                .NumeroReferenciaAnulaciones = 0
                .Sincronizacion_Activar = False
                ' Guid.NewGuid.ToString uses the default hyphenated 36-character format, and
                ' ToUpper turns the hex letters into capitals. Each newly seeded database
                ' therefore gets a distinct uppercase identifier.
                .Sincronizacion_IDBaseDatos = Guid.NewGuid.ToString.ToUpper
                ' The translated template Traduc(20759) receives the current local time. In the
                ' custom format, "/" is replaced by the current culture's date separator, and HH
                ' gives a 24-hour clock. The same expression is repeated in the existing-record
                ' branch so that both paths describe the database the same way.
                .Sincronizacion_DescripcionBD = String.Format(Traduc(20759), Date.Now.ToString("yyyy/MM/dd HH:mm:ss"))
                .Sincronizacion_IPAgenteRemoto = ""
                .Sincronizacion_NombreMaquinaAgente = ""
                ' 9022 is the starting port. The remote agent address, machine name and token all
                ' start empty, and the send and receive intervals start at 0.
                .Sincronizacion_PuertoAgenteRemoto = 9022
                .Sincronizacion_TokenAcceso = ""
                .Sincronizacion_IntervaloEnvio = 0
                .Sincronizacion_IntervaloRecepcion = 0
                .NumComandaWeblink = 0

                'Control fiscal
                .ControlFiscalActivo = False
                ' Fiscal control starts switched off, with type 0 and an empty default issuer NIF.
                .ControlFiscalTipo = 0
                .NIF_EmisorPorDefecto = ""

                .ImporteMaximoFacturarComanda = 0


                'Inicializar la numeración de los informes
                lcNumInf.SetOption(0, False)
                ' Twelve option indices, 0 through 11, are switched off one by one. The resulting
                ' Label string is read two lines after the last call, so these calls must come
                ' before that assignment.
                lcNumInf.SetOption(1, False)
                lcNumInf.SetOption(2, False)
                lcNumInf.SetOption(3, False)
                lcNumInf.SetOption(4, False)
                lcNumInf.SetOption(5, False)
                lcNumInf.SetOption(6, False)
                lcNumInf.SetOption(7, False)
                lcNumInf.SetOption(8, False)
                lcNumInf.SetOption(9, False)
                lcNumInf.SetOption(10, False)
                lcNumInf.SetOption(11, False)

                ' The stored value is the options object's Label text, not the object itself.
                ' Later reads have to turn this text back into options through the same class.
                .NuevaNumeracionInformes = lcNumInf.Label
                .NuevaConfigInformes = lcNumInfConfig.Label
            End With
            ' The translated text Traduc(10297) only labels this record in msTextoDebug if the
            ' save fails.
            GrabarRegistro(lcGeneral, Traduc(10297))

        Else
            ' OrElse short-circuits, so Length is never evaluated on Nothing. A record whose ID is
            ' present is left untouched unless the caller passes True, and SeedDefaults always
            ' passes False.
            If lcGeneral.SystemSettings.Sincronizacion_IDBaseDatos Is Nothing OrElse lcGeneral.SystemSettings.Sincronizacion_IDBaseDatos.Length = 0 OrElse pbNuevoIdSincronizacion Then
                ' A replacement ID is generated the same way as for a new record. The description
                ' timestamp is refreshed with it, so the description reflects when this ID was
                ' created.
                lcGeneral.SystemSettings.Sincronizacion_IDBaseDatos = Guid.NewGuid.ToString.ToUpper
                lcGeneral.SystemSettings.Sincronizacion_DescripcionBD = String.Format(Traduc(20759), Date.Now.ToString("yyyy/MM/dd HH:mm:ss"))
                ' The existing record is only saved when its ID was replaced. Otherwise nothing is
                ' written before Desbloquear releases it.
                GrabarRegistro(lcGeneral, Traduc(10297))
            End If
        End If

        'Liberar el registro
        lcGeneral.Desbloquear()
    End Sub

    ''' <summary>
    ''' Creates employee code 1 only when the employee read finds no data. The new employee can sell
    ''' and is a supervisor with report access, but nearly every TPV and handheld operation flag is
    ''' False.
    ''' </summary>
    Private Shared Sub CrearEmpleadoPorDefecto()
        Dim lcEmpleados As New EmployeeMaintenance(False, False)
        Dim lcNuevoPermisos As New SyncOptionsC

        'Crear registro para tabla empleados
        lcEmpleados.LeerNavegacion(1, "Codigo", "")
        ' HayDatos is checked right after the navigation read on Codigo. An empty result is the
        ' only case in which a default employee is built, so an existing employee table is left
        ' unchanged.
        If Not lcEmpleados.HayDatos Then
            ' Code 1 is fixed here. The terminal seed also sets Camarero_Defecto to 1.
            lcEmpleados.Nuevo(1)
            'Meter los registros iniciales
            With lcEmpleados.EmployeeRow
                ' The translated name is read again further down: it is copied into
                ' Nombre_ListadosControlPresencia, and it labels the record in msTextoDebug if the
                ' save fails.
                .Nombre = Traduc(10311)
                .Direccion = ""
                .Codigo_Postal = ""
                .Poblacion = ""
                .Nif = ""
                .Tel_Fijo = ""
                .Tel_Movil = ""
                .E_Mail = ""
                .Tipo_Comision = 0
                .Tipo_Empleado = 1
                ' The password value is stored, but both password activation flags on the next
                ' lines start as False.
                .PassWord = "0000"
                .Activar_PassWord = False
                .Activar_passWord_Presencia = False
                .Empleado_Vendedor = True
                .Supervisor_CP = False
                .Con_Presencia = False
                .Zurdo = False
                .Codigo_Pulsera = ""
                .Ruta_Grafico = ""
                .Nombre_Abrev1 = ""
                .Nombre_Abrev2 = ""
                .Opc_AnularLinea = False
                .Opc_DtoLinea = False
                .Opc_Cobros = False
                .Opc_OtrasOpciones = False
                .Opc_TicketsFactura = False
                .Opc_TraspasoMesas = False
                .Opc_BorrarTicket = False
                .Opc_Invitacion = False
                .Opc_Dto = False
                .Opc_Propina = False
                .Opc_Cajon = False
                .Opc_TransferenciaPago = False
                .Opc_RepetirTicket = False
                .Opc_Caja = False
                .Opc_Personal = False
                .Opc_AbonoTicket = False
                .Opc_Utilidades = False
                .Opc_Precio = False
                .Opc_Comprobante = False
                .Opc_DividirFactura = False
                .Opc_Regalo = False
                .Opc_SepararFacturas = False
                .Opc_Recargo = False
                .Opc_AbonoPorLinea = False
                .Opc_AnularLineaCocina = False
                .Opc_VariarUniEnviadasCocina = False
                .Opc_ModificarPrecio = False
                ' Supervisor and Acceso_Informes are among the few True values in this block. Most
                ' individual Opc_ and Handy_ permissions are False, so those rights come from
                ' these broader flags.
                .Supervisor = True
                .Opc_Reservas = False
                .Opc_VerBorrarCaja = False
                .Opc_Informes = False
                .Opc_ConsultaDocumentos = False
                .Opc_ApuntesCaja = False
                .Opc_Cierres = False
                .Opc_Arqueo = False
                .Opc_ImpArqueoCiego = False
                .Opc_ImpArqueoGeneral = False
                .Opc_ImpArqueoSimple = False
                .Opc_ImpArqueoUnaSolaVez = False
                .Opc_CerrarTurno = False
                .Opc_CerrarDia = False
                .Opc_ConfInformesAut = False
                .Opc_LiquidacionCamareros = False
                .Opc_ConceptosCaja = False
                .Opc_EnvioSMS = False
                .Opc_Deposito = False
                .Opc_NoBorrar_SiComprobante = False
                .Opc_AnularLineaComandaAparcada = False
                .Opc_VariarUniComprobante = False
                .Opc_Fra_Rectificativas = False
                .Opc_Encargos = False
                .Observaciones = ""
                .Handy_Anular_Linea = False
                .Handy_Anular_Linea_Comprobante = False
                .Handy_AnularLineaComandaAparcada = False
                .Handy_VariarUniComprobante = False
                .Handy_Anular_Linea_Envio_Cocina = False
                .Handy_VariarUniEnviadasCocina = False
                .Handy_Emitir_Comprobante = False
                .Handy_Emitir_Ticket = False
                .Handy_Invitacion = False
                .Handy_Modif_Precio = False
                .Handy_Traspaso_Mesas = False
                .Handy_Unidades_Negativas = False
                .Acceso_Informes = True
                .RestriccCambioFechaInf = False
                .Opc_Cierres_Centralizados = False
                .Opc_InformesAutomaticos = False
                .Opc_Planning = False
                .Opc_Rtf_FichasTecnicas = False
                .Handy_P1_P5 = False
                .Handy_SepararComanda = False
                .Opc_UtilidadExterna = False
                .Opc_ModifArqueoUnaVez = False
                .Opc_Arreglos = False
                .Opc_ReservasTyC = False
                .Opc_ChequeRegalo = False
                .Opc_UtilidadesCajonAut = False
                .Opc_ResumenSaldos = False
                .Handy_VariarPrecioComprobante = False
                .Opc_VariarPrecioComprobante = False

                .Impresora_Cajon = 0

                .Opc_BorradorConsumiciones = False
                .Opc_BorradorGuardarropa = False

                .Permiso_Para_Modificar_CP = False

                .Handy_Anular_SubLineaComandaAparcada = False
                .Handy_Anular_SubLineaEmisionComprobante = False
                .Handy_Anular_SubLineaEnviadaCocina = False

                .Opc_Anular_SubLineaComandaAparcada = False
                .Opc_Anular_SubLineaEmisionComprobante = False
                .Opc_Anular_SubLineaEnviadaCocina = False

                .SeguridadCajonAutomatico = 0
                .SeguridadSMARTtill = 0

                .Opc_ReabrirTurnos = False
                .Opc_ModificarClientes = False
                .Opc_EstadisticaVentas = False

                ' The weekly hour columns and their agreed-hour counterparts all start at 0. Their
                ' totals are also set to 0 rather than computed, which keeps them consistent with
                ' the per-day values.
                .TipoJornada_CP = 1
                .Horas_LunesCP = 0
                .Horas_MartesCP = 0
                .Horas_MiercolesCP = 0
                .Horas_JuevesCP = 0
                .Horas_ViernesCP = 0
                .Horas_SabadoCP = 0
                .Horas_DomingoCP = 0
                .TotalHoras = 0

                .HorasPactadas_LuneasCP = 0
                .HorasPactadas_MartesCP = 0
                .HorasPactadas_MiercolesCP = 0
                .HorasPactadas_JuevesCP = 0
                .HorasPactadas_ViernesCP = 0
                .HorasPactadas_SabadoCP = 0
                .HorasPactadas_DomingoCP = 0
                .TotalHorasParciales = 0

                ' Option indices 1 through 9 are switched off, nine calls in total. Index 0 is not
                ' touched here, whereas the report numbering options in the general record start
                ' at 0.
                lcNuevoPermisos.SetOption(1, False)
                lcNuevoPermisos.SetOption(2, False)
                lcNuevoPermisos.SetOption(3, False)
                lcNuevoPermisos.SetOption(4, False)
                lcNuevoPermisos.SetOption(5, False)
                lcNuevoPermisos.SetOption(6, False)
                lcNuevoPermisos.SetOption(7, False)
                lcNuevoPermisos.SetOption(8, False)
                lcNuevoPermisos.SetOption(9, False)

                ' As with the report numbering, the Label text of the options object is what gets
                ' stored, so it must be assigned after the SetOption calls above.
                .NuevosPermisos = lcNuevoPermisos.Label

                .PerfilInformes = 0
                .SoloInformesDelPerfil = False
                .SoloAccesoInformesBackOfficeWeb = False

                .Inicio_Cta_IBAN = ""
                .Cuenta_Corriente = ""
                .BIC = ""

                ' This copies the name assigned at the top of the With block. Moving this line
                ' above that assignment would copy an unset value.
                .Nombre_ListadosControlPresencia = .Nombre

                .CodigoEmpleado_Timenet = ""

                'Config. API Nexus
                .Nexus_StaffId = 0
                .Nexus_StaffName = ""
                .Nexus_StaffReviewsURL = ""
            End With
            ' The employee's own name is used as the label if the save fails. For example, a
            ' failed save appends "<name>: <exception text>" and a line break to msTextoDebug.
            GrabarRegistro(lcEmpleados, lcEmpleados.EmployeeRow.Nombre)
        End If
    End Sub

#End Region

#Region "Métodos Privados"

    ''' <summary>
    ''' Saves a record; a failed save is noted in msTextoDebug with the record's description.
    ''' </summary>
    Private Shared Sub GrabarRegistro(ByVal Registro As zMantenimiento, ByVal Descripcion As String)
        ' Grabar returns a Boolean, and only False is handled. Text accumulates across calls: two
        ' failed seeds leave two lines in msTextoDebug, each ending in vbCrLf, and a successful
        ' save adds nothing.
        If Not Registro.Grabar(False, True, True, True) Then
            ' Registro.CadenaExcepcion supplies the error text for the failed save. The label
            ' passed in identifies which seed record it belongs to.
            msTextoDebug &= Descripcion & ": " & Registro.CadenaExcepcion & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Crear registro de Terminal Por Defecto
    ''' </summary>
    Private Shared Sub CrearTerminalPorDefecto()
        ' The read and the dialog logic below run before any terminal data is set. DatosCliente is
        ' set to True just before Nuevo is called.
        Dim lcTerminales As New TerminalMaintenanceValidator(True, True, True, True, False)
        ' Receives the user's answer from MessageBoxQuestion. It is only compared with
        ' DialogResult.Yes, so any other answer counts as a refusal.
        Dim lcNumConsumicionesPorMesa As System.Windows.Forms.DialogResult

        ' The terminal table is read the same way as the employee table. HayDatos then decides
        ' whether a terminal is created at all.
        lcTerminales.LeerNavegacion(1, "Codigo", "")

        ' An existing terminal of any code skips both the dialog and the creation step.
        If Not lcTerminales.HayDatos Then
            'Mirar si nuestro TerminalPorDefecto es diferente del 1, y preguntar si queremos que sea
            If zClsAplicacion.TerminalPorDefecto <> 1 Then
                ' The question only appears when the configured default terminal is not 1.
                ' MessageBoxDefaultButton.Button2 makes No the preselected answer, and the
                ' formatted message receives the current default code and a line break.
                zInterCU.MessageBoxQuestion(String.Format(Traduc(10322), zClsAplicacion.TerminalPorDefecto, vbCrLf), Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, lcNumConsumicionesPorMesa, 1, 0, False)
                If lcNumConsumicionesPorMesa = Windows.Forms.DialogResult.Yes Then
                    ' TerminalPorDefecto_Establecer(1) reports success as a Boolean, and the user
                    ' sees a matching information or error message. When the answer is No, the
                    ' default code is left as it was.
                    If zClsAplicacion.TerminalPorDefecto_Establecer(1) Then
                        zInterCU.MessageBoxOk(Traduc(5660), MessageBoxIcon.Information, 1, 0, False)
                    Else
                        zInterCU.MessageBoxOk(Traduc(5661), MessageBoxIcon.Error, 1, 0, False)
                    End If
                End If
            End If
            ' Set before Nuevo, so the flag is already in place when the new terminal record is
            ' prepared.
            lcTerminales.DatosCliente = True
            ' The terminal key is read from zClsAplicacion.TerminalPorDefecto after the dialog.
            ' For example, a default of 3 and a No answer creates terminal 3, and the description
            ' on the next line is formatted with 3. If the call above succeeded, this read returns
            ' the value set by TerminalPorDefecto_Establecer.
            lcTerminales.Nuevo(zClsAplicacion.TerminalPorDefecto)
            With lcTerminales.DatosTerminal

                ' Formatting the translated template with the same default code keeps the
                ' description in step with the record key. That description also labels a failed
                ' save in msTextoDebug.
                .Descripcion = String.Format(Traduc(8866), zClsAplicacion.TerminalPorDefecto)
                .Codigo_Local = 1
                .Almacen_Salida = 1
                .Codigo_Comunicaciones = 0
                .Direccion_Mail_Propio = ""
                .Impresora_Comprobante_Tic_Aparc = 0
                .Diseno_Comprobante_Tic_Aparc = ""
                ' The first three payment slots are linked to payment methods 1, 2 and 3 in order.
                ' Slots four to ten start at 0.
                .Forma_Pago1 = 1
                .Forma_Pago2 = 2
                .Forma_Pago3 = 3
                .Forma_Pago4 = 0
                .Forma_Pago5 = 0
                .Forma_Pago6 = 0
                .Forma_Pago7 = 0
                .Forma_Pago8 = 0
                .Forma_Pago9 = 0
                .Forma_Pago10 = 0
                .Impresora_Cajon = 0
                .Impresora_Informes = 0
                .Impresora_Display = 0
                .Perfil_Plus = 1
                .Descuento = 0
                .Tipo_Precio_Personal = 1
                ' The default waiter is 1, matching the employee code that CrearEmpleadoPorDefecto
                ' creates. The default room is also 1, and working with all rooms is enabled.
                .Camarero_Defecto = 1
                .Salon_Defecto = 1
                .Salon_Utilizable1 = 0
                .Salon_Utilizable2 = 0
                .Salon_Utilizable3 = 0
                .Salon_Utilizable4 = 0
                .Salon_Utilizable5 = 0
                .Trabajar_ConTodosLosSalones = True
                .MaxiPantalla_Defecto = 0
                .Desactivar_Combinado_Auto = False
                .NoDesactivar_Combinado_AL_Cerrar_Ticket = False
                .Visualizar_Camarero_Comanda = False
                .Visualizar_Nivel_Comandas = False
                ' The If operator evaluates only the chosen branch. The value is 1 when
                ' AppConfiguration.absg is True and 2 otherwise, so this one seed value depends on
                ' application configuration at seeding time.
                .CamarerosTerminal_CamarerosGeneral = If(AppConfiguration.absg, 1, 2)
                .TipoOrdenacion_Empleados = 1
                .Sistema_Acsesos = 1
                .Pago_Directo = 1
                .Forma_Pago_Directo_Tarjeta = 0
                .Empleado_Grafico = False
                .Imp_Aviso_Caja1 = 0
                .Imp_Aviso_Caja2 = 0
                .Imp_Aviso_Caja3 = 0
                .Mejor_Precio_Cliente = False
                .Pedir_Comensales = False
                .Obligatorio_EntrarComensales = False
                .Cantidad_Sola = 0
                .Aparca_Tic_Empleado = False
                .Coment_Tic_Aparcados = False
                .Imprimir_Comprobante_Aparcar = False
                .Activar_Menus_Auto = True
                .Activar_FastFood_Auto = True
                .Enviar_Recaudacion_Cierre_Dia = 0
                .Enviar_Recaudacion_PorEmail_AlCierre = 0
                .Exportar_Datos_Cierre_Dia = False
                .Comentario_Repeticiones_TicFac = ""
                ' Both repetition limits start at 3, while the repetition comment text starts
                ' empty.
                .Numero_Max_Repeticiones_TicFac = 3
                .Numero_Max_Repeticiones_Justificantes = 3
                .Texto_Emision_Comprobante = ""
                .Texto_Display_Linea_Inicial1 = ""
                .Texto_Display_Linea_Inicial2 = ""
                .Texto_Display_Cortesia_Linea1 = ""
                .Texto_Display_Cortesia_Linea2 = ""
                .Texto_Display_Linea_Final1 = ""
                .Texto_Display_Linea_Final2 = ""
                ' Several time-like fields in this block take zSQL.FechaMinima rather than a
                ' literal date, including the vending closing time further down.
                .Tiempo_Display_Mensaje_Cortesia = zSQL.FechaMinima
                .Activar_Fondo_Espera = False
                .Fondo_Espera_Salon_Imagen = 0
                .Fondo_Espera_Tiempo_Activacion = zSQL.FechaMinima
                .Fondo_Espera_Ruta_Imagen = ""
                .Tiempo_Bloqueo_Automatico = zSQL.FechaMinima
                ' The lock password is the text "0", set alongside a lock time of
                ' zSQL.FechaMinima.
                .Password_Bloqueo = "0"
                .Activar_Segunda_Pantalla = False
                .Codigo_Segunda_Pantalla = 0
                .Imprimir_Ticket = True
                .Impresora_Auxiliar = False
                .Impresion_Cocina_En_Todas_Las_Impresoras = False
                .Destacar_Articulos_En_Cocina = False
                .Recuperar_Empleado_Ultima_Linea = False
                .No_Permitir_Cambio_Empleado_Por_Operacion = False
                .Control_Empleados = False
                .Entrada_Deposito = False
                .No_Cerrar_Turno_Si_Mesa_Con_Saldo = False
                .No_Cerrar_Turno_Si_Tickets_Aparcados = False
                .Informes_Nombre_Empresa = ""
                .Informes_Direccion = ""
                .Informes_Poblacion = ""
                .Informes_Nif = ""
                .Activar_HoraFeliz = False
                .Activar_Diseno_Barra = False
                .Diseno_Barra = ""
                .Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy = False
                .Utilizar_Conf_ImpAux_DeSalones_Para_Handys = False
                .AlRecuperar_TicAparcado = 0
                .Referencia_TicAparcado = 0
                .Actualizar_Almacen_En_Cierre = False
                .Apagar_Ordenador = 1
                .Enviar_Datos_Por_Red_AlCierre = False
                .Codigo_Plantilla_Red = 0
                .Enviar_Datos_Comunicaciones_Cierre = False
                .Codigo_Plantilla_Com = 0
                .No_Enviar_Roturas_Generar_Fichero = False
                .Informes_Codigo_Desc = 2
                .Hora_Informes = False
                .Numeracion_Informes = 0
                .Con_Suplementos = False
                .Con_Dto_Linea = False
                .Peticion_Cambio = 0
                .Tipo_Agrupacion = 1
                .Depar_Defecto_Suplementos = 0
                .Tipo_Precio_SDO = 1
                .Peticion_Cambio_Mesas = 0
                .Pedir_Motivo_Abonos = False
                .Pedir_Motivo_Anulaciones = False
                .Pedir_Motivo_Invitaciones = False
                .Empleados_Solo_Con_Dispositivo = False
                .Numeracion_Vales = 0
                .Diseno_Vales = ""
                .Serie_Albaranes = ""
                .Ticket_Regalo_Tda = False
                .Nombre_Precio1 = ""
                .Nombre_Precio2 = ""
                .Nombre_Precio3 = ""
                .Nombre_Precio4 = ""
                .Nombre_Precio5 = ""
                .Motivo_Regularizacion = 0
                .ServidorSQLCAT = ""
                .ServidorSQLTAC = ""
                .UsuarioCAT = ""
                .UsuarioTAC = ""
                .PasswordTAC = ""
                .PasswordCAT = ""
                .OpcionesAvanTAC = False
                .OpcionesAvanCAT = False
                .InstanciaSQLCAT = ""
                .InstanciaSQLTAC = ""
                .VisualizacionDisplayPeso = False
                .Modo_Balanza = 0
                .Mantener_PrecioManual_Barra = True
                .Mantener_PrecioManual_Salon = False
                .DevoluIVA = False
                .Impresora_Pedidos_Almacen = 0
                .Tipo_Precio_Entradas = 0
                .Disenyo_Entradas = ""
                .Disenyo_Consumicion = ""
                .Entradas_Para_Todos_Terminales = False
                ' Every weekday's start and end are set to Date.Today, which is midnight of the
                ' day the seed runs. Each day's range therefore starts and ends at the same
                ' instant.
                .Lunes_HoraInicial = Date.Today
                .Lunes_horaFinal = Date.Today
                .Martes_HoraInicial = Date.Today
                .Martes_HoraFinal = Date.Today
                .Miercoles_HoraInicial = Date.Today
                .Miercoles_HoraFinal = Date.Today
                .Jueves_HoraInicial = Date.Today
                .Jueves_HoraFinal = Date.Today
                .Viernes_HoraInicial = Date.Today
                .Viernes_HoraFinal = Date.Today
                .Sabado_HoraInicial = Date.Today
                .Sabado_HoraFinal = Date.Today
                .Domingo_HoraInicial = Date.Today
                .Domingo_HoraFinal = Date.Today
                .Texto_Consumicion = ""
                .Diseno_Guardarropa = ""
                .Tipo_Impresion_Informes = 1
                .Opcion_PuestaACero_Perchas = 1
                .Opcion_PuestaACero_Consumiciones = 1
                ' This column is assigned 0 earlier in the block as well, so the final value is 0
                ' either way.
                .Enviar_Recaudacion_PorEmail_AlCierre = 0
                .Codigo_Config_Email = 0
                .Email_Destinatario = ""
                .Repartidor_PorDefecto = 0
                .Diseno_Bonos = ""
                .Peticion_FPEnTicketsSDO = False
                .Diseno_ChequeRegalo = ""
                .Forzar_Cliente_Empleado = False
                .AvisarSiClienteConTicketsPendientes = False
                .Impresora_DocumentosGestion = 0
                .BorrarDisplayDespuesDeTicket = False
                .Opcion_AnularApuntesCaja = 1
                .Vending_HoraCierreAutomatico = zSQL.FechaMinima
                .Vending_TipoCierre = 0
                .Diseno_Encargos = ""
                .Esperar_Avisos_Jalsavelnda = False
                .Diseno_Avisos_Cocina = ""
                .Enviar_Datos_Comunicaciones_Cierre_Turno = False
                .Enviar_Datos_Red_Cierre_Turno = False
                .Multiseleccion_Lineas = True
                .ImpAux_Imprimir_Aviso_Traspaso = False
                .ImpAux_Diseno_Aviso_Traspaso = ""
                .ImpAux_Imprimir_BaseFF = False
                .Perfil_ColoresTPV = 0
                .VisualizarOpcion_EnviosEmail = False
                .Pedir_Motivo_AnulacionesComprobante = False
                .Pedir_Motivo_AnulacionesCocina = False
                .TipoOrdenacion_ImpAux = 0
                .Pedir_Cod_Informativo = False
                .Asignar_CPCli_A_CodInformativo = False
                .ConCliente_PermitirFacSim = True
                .ConCliente_PermitirAlbaran = False
                .ConCliente_PermitirFacAlbaran = False
                .NumDias_AbrirCaja = 0
                .BloquearAperturaSiDiasSuperiores = False
                .MonitorDeEntrega_Activo = False
                .Direccion_MonitorDeEntrega = ""
                .ImpAux_TipoRecepcionAvisosMonitor = 0
                .AvisoBarra_MonitorDeEntrega = 1
                .AvisoMesas_MonitorDeEntrega = 1
                .FormaPago_ParaErrores = 1
                .DesactivarPagoDirectoConsumoPersonal = False
                .No_Cerrar_Turno_Si_Tickets_SDO_Pendientes = False
                .No_Cerrar_Dias_Si_Tickets_Aparcados = False
                .No_Cerrar_Dia_Si_Mesa_Con_Saldo = False
                .No_Cerrar_Dia_Si_Tickets_SDO_Pendientes = False
                .VisualizarEtiquetaComprobanteEnTpv = False
                .Diseno_PresupuestosTpv = ""
                .ImpAux_PresupuestosTpv = 0

            End With

            ' The terminal is saved under the formatted description. Like the other seeds, a
            ' failed save is only noted in msTextoDebug, and the method then returns normally.
            GrabarRegistro(lcTerminales, lcTerminales.DatosTerminal.Descripcion)
        End If
    End Sub

#End Region

End Class
