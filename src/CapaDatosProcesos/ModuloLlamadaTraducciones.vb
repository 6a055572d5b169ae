Imports CapaUtil

Partial Public Class ArticleImporter3

    ''' <summary>
    ''' Folder that holds NumeracionInformes.txt. It is joined with a backslash, so it is expected
    ''' without a trailing separator.
    ''' </summary>
    Private _rutaImportacion As String

    ''' <summary>
    ''' Receives Spanish progress text. A Nothing callback is allowed and just silences progress.
    ''' </summary>
    Public Delegate Sub ProgressHandler(ByVal mensaje As String)

    ''' <summary>
    ''' Each member has an explicit value from 0 to 2, so reordering the members in the source does
    ''' not change the numbers they convert to or compare as.
    ''' </summary>
    Public Enum ImportStep

        ''' <summary>
        ''' As the member with value 0, this is also what an ImportStep variable holds before
        ''' anything is assigned to it.
        ''' </summary>
        TraspasaDatosEmpresa = 0

        TraspasaParametrosGenerales = 1

        TraspasaTablasGenerales = 2

    End Enum


    ''' <summary>
    ''' Returns an empty string on success and an error text otherwise. Records that fail to save
    ''' are only logged and do not change the result.
    ''' </summary>
    Public Function ImportFatsSettings() As String

        ' The empty table created here is replaced by the result of LoadFatsTable before it is
        ' read, so only that result matters.
        Dim tablaParametros As New DataTable

        Dim tablaEmpresa As New DataTable

        ' Both record loops below use this variable, and after each loop it holds the last row
        ' visited.
        Dim filaFats As DataRow

        ' One field reader serves every record. Enlazar rebinds it to the current row at the top
        ' of each loop pass, so each Campo call reads the row bound most recently.
        Dim campos As New DatarowFATS

        Dim camposEmpresa As New DatarowFATS

        ' A single settings object handles all general parameters records and the later row 1
        ' activation. Nuevo starts a fresh row for each record, and Leer loads an existing one,
        ' replacing whatever it held.
        Dim parametros As New SettingsHeaderValidator

        ' Like parametros, one object is reused, and Nuevo gives it a new row for each loyalty
        ' record.
        Dim fidelizacion As New ImportSession

        ' The object is kept across records, so options set on it persist from one record to the
        ' next. Each record sets the same twelve options to the same value anyway.
        Dim numeracionInformes As New SyncOptionsB

        Dim configInformes As New SyncOptionsA

        _progressCallback?.Invoke("Importando Tablas de Locales...")

        ' Both tables are loaded before either is checked, so a failure in either returns before
        ' any setting is written.
        tablaParametros = LoadFatsTable(41, 1, 133)
        ' Within this method the company table is only checked for Nothing below, and none of its
        ' rows are read here.
        tablaEmpresa = LoadFatsTable(4, 1, 13)

        ' The parameters table is checked first, so when both loads fail only the general
        ' parameters message is returned.
        If tablaParametros Is Nothing Then
            Return "Error cargando información FATS de Parametros Generales"
        ElseIf tablaEmpresa Is Nothing Then
            Return "Error cargando información FATS de Datos Empresa"
        End If

        ' In this method level 1 marks section headers and review notes, and level 2 marks records
        ' that could not be saved.
        WriteLog("--- PARAMETROS GENERALES ---", 1)

        ' Each C1=001 record becomes its own general parameters row, keyed by its code from field
        ' 1.
        For Each filaFats In tablaParametros.Select("C1=001")
            ' Select("C1=001") filters on column C1, so only records of that type reach this loop.
            ' Records with C1=003 are handled by the second loop.
            campos.Enlazar(filaFats)
            _progressCallback?.Invoke("Importando Parametros Generales " & campos.CampoCodigo(1, 0L) & "...")

            ' The new row's key is the record code, and nothing is read back from an existing row.
            ' Every setting below is written explicitly, either from a field of the record or as a
            ' fixed value.
            parametros.Nuevo(New Object() {campos.CampoCodigo(1, 0L)})
            ' Unlike the other numeric fields read in this method, field 65 is read with 1D as the
            ' second argument rather than 0D.
            parametros.SystemSettings.Tipo_Precio_Desglose_Almacen = campos.CampoDecimal(65, 1D)
            parametros.SystemSettings.Abc_Plus = campos.CampoLogico(107)
            ' This flag is fixed to False, while its neighbours are copied from logical fields 107
            ' to 122 of the record. Fields 108 and 111 are not read by any of them.
            parametros.SystemSettings.ABC_PlusDepartamentos = False
            parametros.SystemSettings.Plus_Dtos = campos.CampoLogico(109)
            parametros.SystemSettings.Plus_Empleados = campos.CampoLogico(110)
            parametros.SystemSettings.Departamento_Ventas = campos.CampoLogico(112)
            parametros.SystemSettings.Departamentos_Personal = campos.CampoLogico(113)
            parametros.SystemSettings.Departamentos_General = campos.CampoLogico(114)
            parametros.SystemSettings.Departamentos_Desglosado = campos.CampoLogico(121)
            parametros.SystemSettings.Plus_Venta = campos.CampoLogico(115)
            parametros.SystemSettings.Plus_Personal = campos.CampoLogico(116)
            parametros.SystemSettings.Plus_General = campos.CampoLogico(117)
            parametros.SystemSettings.Plus_Depar_Venta = campos.CampoLogico(118)
            parametros.SystemSettings.Plus_Depar_Personal = campos.CampoLogico(119)
            parametros.SystemSettings.Plus_Depar_General = campos.CampoLogico(120)
            parametros.SystemSettings.Plus_Desglosado = campos.CampoLogico(122)
            ' The long and short tax names come from text fields 130 and 131 of the same record.
            parametros.SystemSettings.Nombre_Impuesto_Largo = campos.CampoString(130, 0)
            parametros.SystemSettings.Nombre_Impuesto_Corto = campos.CampoString(131, 0)

            ' The file is read again for every record. When it returns Nothing, every report flag
            ' falls back to False in the Else branch.
            Dim informes() As Boolean = ArticleImporter.ReadReportFlags(_rutaImportacion & "\NumeracionInformes.txt")
            If informes IsNot Nothing Then
                ' The indices are positions in the flag array and are not contiguous. For example,
                ' 65 feeds Seguimiento_Articulo while 17 is never read. The array must hold at
                ' least 66 entries, or index 65 throws.
                parametros.SystemSettings.Apuntes_Caja = informes(1)
                parametros.SystemSettings.Tickets_Barra = informes(2)
                parametros.SystemSettings.Tickets_Mesas = informes(3)
                ' Facturas_Albaranes has no flag in the file and is False in both branches.
                parametros.SystemSettings.Facturas_Albaranes = False
                ' Positions follow the file, not the order of the assignments. Resumen_Total takes
                ' position 4 even though Facturas_Albaranes is assigned between it and the first
                ' three flags.
                parametros.SystemSettings.Resumen_Total = informes(4)
                parametros.SystemSettings.InfDepar_Ventas = informes(5)
                parametros.SystemSettings.InfPlus_Depar_Personal = informes(6)
                parametros.SystemSettings.InfPlus_Depar_General = informes(7)
                ' Positions 8 to 13 are skipped here, and position 0 is never read either.
                parametros.SystemSettings.Horas = informes(14)
                parametros.SystemSettings.Detalle_Horas = informes(15)
                parametros.SystemSettings.Articulos_Horas = informes(16)
                parametros.SystemSettings.Seguimiento_Articulo = informes(65)
                ' The positions resume at 18 and run without gaps up to 34.
                parametros.SystemSettings.Anulaciones = informes(18)
                parametros.SystemSettings.Empleados = informes(19)
                parametros.SystemSettings.Resumen_Diario = informes(20)
                parametros.SystemSettings.Total_Ventas = informes(21)
                parametros.SystemSettings.Arqueo_Caja = informes(22)
                parametros.SystemSettings.Abonos = informes(23)
                parametros.SystemSettings.Comisiones = informes(24)
                parametros.SystemSettings.Comisiones_Plus = informes(25)
                parametros.SystemSettings.Traspaso_Hotel = informes(26)
                parametros.SystemSettings.Mesas = informes(27)
                parametros.SystemSettings.Facturas_Pendientes = informes(28)
                parametros.SystemSettings.Invitaciones = informes(29)
                parametros.SystemSettings.Personal = informes(30)
                parametros.SystemSettings.Propinas = informes(31)
                parametros.SystemSettings.Invitaciones_Mesas = informes(32)
                parametros.SystemSettings.Menus = informes(33)
                parametros.SystemSettings.FastFood = informes(34)
                ' Positions 35 and 36 are skipped, and from here the positions read are 37, 38,
                ' 47, 48, 51, 53, 55, 56, 58, 59 and 61 to 64. The positions in between carry no
                ' setting.
                parametros.SystemSettings.Tickedts_Agrupados = informes(37)
                parametros.SystemSettings.Descuentos = informes(38)
                parametros.SystemSettings.Resumen_Iva = informes(47)
                parametros.SystemSettings.InfPlus_Empleados = informes(48)
                parametros.SystemSettings.Plus_Descuentos = informes(51)
                parametros.SystemSettings.Tickets_Empleados = informes(53)
                parametros.SystemSettings.InfAbc_Plus = informes(55)
                parametros.SystemSettings.Combinados = informes(56)
                parametros.SystemSettings.Agrupacion_Plus = informes(58)
                parametros.SystemSettings.Packs = informes(59)
                parametros.SystemSettings.InfDepar_Desglosado = informes(61)
                parametros.SystemSettings.InfPlus_Desglosados = informes(62)
                parametros.SystemSettings.Dias_Semana = informes(63)
                parametros.SystemSettings.Anulaciones_Mesas = informes(64)
                ' These two have no flag in the file and are False whichever branch runs, like
                ' Facturas_Albaranes.
                parametros.SystemSettings.Caja_Por_Conceptos = False
                parametros.SystemSettings.Albaranes = False
                ' From here down, both branches assign the same language, demo and miscellaneous
                ' defaults. A change to one branch has to be repeated in the other.
                parametros.SystemSettings.Idioma1_Activo = True
                parametros.SystemSettings.Idioma2_Activo = False
                parametros.SystemSettings.Idioma3_Activo = False
                parametros.SystemSettings.Idioma4_Activo = False
                parametros.SystemSettings.Descripcion_Idioma1 = ""
                parametros.SystemSettings.Descripcion_Idioma2 = ""
                parametros.SystemSettings.Descripcion_Idioma3 = ""
                parametros.SystemSettings.Descripcion_Idioma4 = ""
                parametros.SystemSettings.Ruta_Bandera_Idioma1 = ""
                parametros.SystemSettings.Ruta_Bandera_Idioma2 = ""
                parametros.SystemSettings.Ruta_Bandera_Idioma3 = ""
                parametros.SystemSettings.Ruta_Bandera_Idioma4 = ""
                parametros.SystemSettings.Activar_Idioma_Venta_Carta = False
                parametros.SystemSettings.InvitacionesMotivos = False
                parametros.SystemSettings.InvitacionesMotivosAgrupado = False
                parametros.SystemSettings.Departamentos_Empleados = False
                parametros.SystemSettings.InfDepartamentos_Empleados = False
                parametros.SystemSettings.DiferenciaPrecios = False
                ' The search option is the only numeric default in this block, and it is 1 in both
                ' branches.
                parametros.SystemSettings.Opcion_Buscador = 1
                parametros.SystemSettings.Comisiones_Plus_Repartidores = False
                parametros.SystemSettings.Comisiones_Repartidores = False
                parametros.SystemSettings.Activar_Demo_Vending = False
                parametros.SystemSettings.Activar_Demo_Jalsavelnda = False
                parametros.SystemSettings.Diseno_Reservas_Hosteleria = ""
                parametros.SystemSettings.LineasDetalle_CajonAutom = False
            Else
                ' This branch writes the same properties as the first, in the same order, so the
                ' two lists can be compared entry by entry when one of them changes.
                parametros.SystemSettings.Apuntes_Caja = False
                parametros.SystemSettings.Tickets_Barra = False
                parametros.SystemSettings.Tickets_Mesas = False
                parametros.SystemSettings.Facturas_Albaranes = False
                parametros.SystemSettings.Resumen_Total = False
                parametros.SystemSettings.InfDepar_Ventas = False
                parametros.SystemSettings.InfPlus_Depar_Personal = False
                parametros.SystemSettings.InfPlus_Depar_General = False
                parametros.SystemSettings.Horas = False
                parametros.SystemSettings.Detalle_Horas = False
                parametros.SystemSettings.Articulos_Horas = False
                parametros.SystemSettings.Seguimiento_Articulo = False
                parametros.SystemSettings.Anulaciones = False
                parametros.SystemSettings.Empleados = False
                parametros.SystemSettings.Resumen_Diario = False
                parametros.SystemSettings.Total_Ventas = False
                parametros.SystemSettings.Arqueo_Caja = False
                parametros.SystemSettings.Abonos = False
                parametros.SystemSettings.Comisiones = False
                parametros.SystemSettings.Comisiones_Plus = False
                parametros.SystemSettings.Traspaso_Hotel = False
                parametros.SystemSettings.Mesas = False
                parametros.SystemSettings.Facturas_Pendientes = False
                parametros.SystemSettings.Invitaciones = False
                parametros.SystemSettings.Personal = False
                parametros.SystemSettings.Propinas = False
                parametros.SystemSettings.Invitaciones_Mesas = False
                parametros.SystemSettings.Menus = False
                parametros.SystemSettings.FastFood = False
                parametros.SystemSettings.Tickedts_Agrupados = False
                parametros.SystemSettings.Descuentos = False
                parametros.SystemSettings.Resumen_Iva = False
                parametros.SystemSettings.InfPlus_Empleados = False
                parametros.SystemSettings.Plus_Descuentos = False
                parametros.SystemSettings.Tickets_Empleados = False
                parametros.SystemSettings.InfAbc_Plus = False
                parametros.SystemSettings.Combinados = False
                parametros.SystemSettings.Agrupacion_Plus = False
                parametros.SystemSettings.Packs = False
                parametros.SystemSettings.InfDepar_Desglosado = False
                parametros.SystemSettings.InfPlus_Desglosados = False
                parametros.SystemSettings.Dias_Semana = False
                parametros.SystemSettings.Anulaciones_Mesas = False
                parametros.SystemSettings.Caja_Por_Conceptos = False
                parametros.SystemSettings.Albaranes = False
                ' Language 1 is the only language switched on, and its description and flag path
                ' are left empty, in both branches.
                parametros.SystemSettings.Idioma1_Activo = True
                parametros.SystemSettings.Idioma2_Activo = False
                parametros.SystemSettings.Idioma3_Activo = False
                parametros.SystemSettings.Idioma4_Activo = False
                parametros.SystemSettings.Descripcion_Idioma1 = ""
                parametros.SystemSettings.Descripcion_Idioma2 = ""
                parametros.SystemSettings.Descripcion_Idioma3 = ""
                parametros.SystemSettings.Descripcion_Idioma4 = ""
                parametros.SystemSettings.Ruta_Bandera_Idioma1 = ""
                parametros.SystemSettings.Ruta_Bandera_Idioma2 = ""
                parametros.SystemSettings.Ruta_Bandera_Idioma3 = ""
                parametros.SystemSettings.Ruta_Bandera_Idioma4 = ""
                parametros.SystemSettings.Activar_Idioma_Venta_Carta = False
                parametros.SystemSettings.InvitacionesMotivos = False
                parametros.SystemSettings.InvitacionesMotivosAgrupado = False
                parametros.SystemSettings.Departamentos_Empleados = False
                parametros.SystemSettings.InfDepartamentos_Empleados = False
                parametros.SystemSettings.DiferenciaPrecios = False
                parametros.SystemSettings.Opcion_Buscador = 1
                parametros.SystemSettings.Comisiones_Plus_Repartidores = False
                parametros.SystemSettings.Comisiones_Repartidores = False
                parametros.SystemSettings.Activar_Demo_Vending = False
                parametros.SystemSettings.Activar_Demo_Jalsavelnda = False
                parametros.SystemSettings.Diseno_Reservas_Hosteleria = ""
                parametros.SystemSettings.LineasDetalle_CajonAutom = False
            End If

            ' Field 23 is converted from minutes to HH:MM and feeds both this value and
            ' Tiempo_Cierre_Mesas.
            parametros.SystemSettings.Tiempo_Apertura_Mesas_Anterior = campos.CampoMinutosaHHMM(23)
            ' The three printer settings come from code fields 8, 9 and 12 of the record.
            parametros.SystemSettings.Impresora_Informes = campos.CampoCodigo(8, 0L)
            parametros.SystemSettings.Impresora_Cajon = campos.CampoCodigo(9, 0L)
            parametros.SystemSettings.Informes_Codigo_Desc = campos.CampoDecimal(63, 0D)
            parametros.SystemSettings.Hora_Informes = campos.CampoLogico(45)
            parametros.SystemSettings.Impresora_CintaControl = campos.CampoCodigo(12, 0L)
            parametros.SystemSettings.Usar_ParamGeneral_ParamTerminal = campos.CampoDecimal(64, 0D)
            parametros.SystemSettings.Numero_Cocina = campos.CampoDecimal(20, 0D)
            parametros.SystemSettings.Agrupacion1 = campos.CampoString(60, 0)
            parametros.SystemSettings.Agrupacion2 = campos.CampoString(61, 0)
            parametros.SystemSettings.Agrupacion3 = campos.CampoString(62, 0)
            parametros.SystemSettings.Act_Stock_Recibir_Comunicaciones = campos.CampoLogico(46)
            ' This is written as False for every record here. The C1=003 loop below may later set
            ' it to True, but only on row 1.
            parametros.SystemSettings.Activar_Fidelizacion = False
            parametros.SystemSettings.Num_Comanda_SDO = campos.CampoDecimal(7, 0D)
            parametros.SystemSettings.Activar_Trazabilidad = False
            ' The two decimal counts come from zDecimales rather than the record, so every
            ' imported row gets the same values.
            parametros.SystemSettings.Num_Decimales_Precio_Venta = zDecimales.PrecioParaTotal
            parametros.SystemSettings.Num_Decimales_Unidades_Venta = zDecimales.Uds
            parametros.SystemSettings.Plu_Entregas_Cta_Encargos = campos.CampoDecimal(128, 0D)
            parametros.SystemSettings.Al_Cerrar_Dia_Con_Turno = 1
            parametros.SystemSettings.Al_Cerrar_Dia_Sin_Turno = 1
            parametros.SystemSettings.Tiempo_Cierre_Mesas = campos.CampoMinutosaHHMM(23)
            ' From here down to NuevaConfigInformes no field of the record is read, so every
            ' imported row receives the same fixed values for these settings.
            parametros.SystemSettings.Digitos_Numero_Cocina = 3
            parametros.SystemSettings.Omitir_Unid_Act_Almacen = False
            parametros.SystemSettings.Tipo_Control_Stock = 2
            parametros.SystemSettings.AvisarEnTpv_StockNegativo = False
            parametros.SystemSettings.Facturas_Rectificativas = False
            parametros.SystemSettings.Precio_Mitades_Fastfood = 1
            parametros.SystemSettings.NoSumarImporteEnCaja_ValesRecibidos = False
            parametros.SystemSettings.Tipo_Oferta_SDO = 1
            parametros.SystemSettings.Tipo_Precio_Oferta = 0
            parametros.SystemSettings.Dto_Oferta = 0
            parametros.SystemSettings.Aplicar_OfertaSDO_En_Tickets = False
            parametros.SystemSettings.Usar_DirecTel_En_Comandas_SDO = False
            parametros.SystemSettings.UnificarClientesSDO = False
            parametros.SystemSettings.Abonos_Documentos = False
            parametros.SystemSettings.Activar_Trazabilidad = False
            parametros.SystemSettings.Punto_Verde_En_Compras = False
            parametros.SystemSettings.Punto_Verde_En_Ventas = False
            parametros.SystemSettings.PrecioCosteAlbaCompra_PorArticulo_PorAlmacen = 1
            parametros.SystemSettings.PrecioCosteBeneficio_PorArticulo_PorAlmacen = 1
            parametros.SystemSettings.SerieFacturacion_Por_Defecto = ""
            parametros.SystemSettings.NoHacerFacturasGestion_SiFechaSistemaDiferente = True
            parametros.SystemSettings.SerieCompras_Por_Defecto = ""
            parametros.SystemSettings.Activar_NumerosDeSerie = False
            parametros.SystemSettings.Numero_Consumiciones = 0
            parametros.SystemSettings.Tipo_Impresion_Informes = 1
            parametros.SystemSettings.CierreCentralizado_HoraInformes = False
            parametros.SystemSettings.CierreCentralizado_ImpresionDINA4 = False
            parametros.SystemSettings.CierreCentralizado_ImpresoraInformes = 0
            parametros.SystemSettings.CierreCentralizado_ListarInformesPor = 1
            parametros.SystemSettings.Suplementos = False
            parametros.SystemSettings.Aperturas_Cajon = False
            parametros.SystemSettings.Proporciones = False
            parametros.SystemSettings.Margenes = False
            parametros.SystemSettings.Doc_Empleado_Resumido = False
            parametros.SystemSettings.Consumiciones = False
            parametros.SystemSettings.Entradas_RelacionesPublicas = False
            parametros.SystemSettings.Opc_Consumiciones = False
            parametros.SystemSettings.Visualizar_Coste_EnVenta = True
            parametros.SystemSettings.Visualizar_Beneficio_EnVenta = True
            parametros.SystemSettings.Visualizar_Unidades_EnComprobacionStock = True
            parametros.SystemSettings.Avisar_Salida_Handy = 0
            parametros.SystemSettings.Control_Acceso_Clientes = False
            parametros.SystemSettings.Plus_Productos_Servicios = False
            parametros.SystemSettings.Productos_Servicios_Empleados = False
            parametros.SystemSettings.Exportar_ComprobacionStock = 0
            parametros.SystemSettings.Detalle_PlusTyC = False
            parametros.SystemSettings.Plus_Por_Salones = False
            parametros.SystemSettings.Num_AperturasCajon_Detallado = False
            parametros.SystemSettings.Num_DiasSemana = False
            parametros.SystemSettings.Num_Plus_por_Salon = False
            parametros.SystemSettings.TotalVentas = False
            parametros.SystemSettings.IvaAbonos = False
            parametros.SystemSettings.CajaTerminales = False
            parametros.SystemSettings.Activar_Idiomas_EnDocumentos = False
            parametros.SystemSettings.NoVerderBonos_SinClienteAsignado = False
            parametros.SystemSettings.MultiCajon = 0
            parametros.SystemSettings.EntradaCiegaAlbaC = False
            parametros.SystemSettings.PedirFechaEncargosPan = False
            parametros.SystemSettings.Descripcion_ACuenta = "A CTA."
            parametros.SystemSettings.EnPlus_HeredarColorDepar = False
            parametros.SystemSettings.Traspasos = False
            parametros.SystemSettings.Traspasos_Mesas = False
            parametros.SystemSettings.Color_Tecla_Base = 13032164
            parametros.SystemSettings.Color_Tecla_Texto = 2171169
            parametros.SystemSettings.NoAbrirCaja_SiFechaSiatemaDiferente = True
            parametros.SystemSettings.EmpleadosCierres = False
            parametros.SystemSettings.PreguntarEnviarEmail_AlCrearCliente_Pel = False
            parametros.SystemSettings.DocumentosConComprobante = False
            parametros.SystemSettings.EnDivisionDeMesas_Tpv = 0
            parametros.SystemSettings.EnSeparacionDeMesas_Tpv = 0
            parametros.SystemSettings.ActivarReservas = 1
            parametros.SystemSettings.Opciones_NumeracionInformes = 0
            parametros.SystemSettings.NumeroReferenciaAnulaciones = 0
            parametros.SystemSettings.Sincronizacion_Activar = False
            parametros.SystemSettings.Sincronizacion_IDBaseDatos = ""
            parametros.SystemSettings.Sincronizacion_IPAgenteRemoto = ""
            parametros.SystemSettings.Sincronizacion_NombreMaquinaAgente = ""
            parametros.SystemSettings.Sincronizacion_PuertoAgenteRemoto = 9022
            parametros.SystemSettings.Sincronizacion_TokenAcceso = ""
            parametros.SystemSettings.Sincronizacion_IntervaloEnvio = 0
            parametros.SystemSettings.Sincronizacion_IntervaloRecepcion = 0
            parametros.SystemSettings.Sincronizacion_DescripcionBD = ""
            parametros.SystemSettings.NumComandaWeblink = 0
            parametros.SystemSettings.ControlFiscalActivo = False
            parametros.SystemSettings.ControlFiscalTipo = 0
            parametros.SystemSettings.NIF_EmisorPorDefecto = ""
            ' All twelve numbering options are switched off before Label is read, so
            ' NuevaNumeracionInformes always stores the all-off label. The same object is reused
            ' for every record.
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Tickets_Barra, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Tickets_Mesas, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Facturas_Albaranes, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Resumen_Total, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Traspaso_Hotel, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Mesas, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Facturas_Pendientes, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Invitaciones, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Propinas, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Invitaciones_Mesas, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Menus, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.FastFood, False)
            parametros.SystemSettings.NuevaNumeracionInformes = numeracionInformes.Label
            ' Nothing here sets options on configInformes, so its label is the one it had when
            ' created.
            parametros.SystemSettings.NuevaConfigInformes = configInformes.Label
            parametros.SystemSettings.ImporteMaximoFacturarComanda = 0

            ' The loop ends when the save succeeds or after the first failed save. In
            ' the error case one failure line is logged for this record, and the import moves on
            ' to the next record instead of stopping.
            Do While Not parametros.Grabar(False, True, True, True)
                ' If the row has columns in error, the first one triggers the log line and Exit
                ' Do. If it has none, execution reaches the statement after the For Each, which
                ' writes the same text. The log text names the record code, not the column.
                For Each columna As DataColumn In parametros.SystemSettings.GetColumnsInError()
                    Dim nombreColumna As String = columna.ColumnName
                    WriteLog("Parametros Generales " & campos.CampoCodigo(1, 0L) & " no generados", 2)
                    Exit Do
                Next
                WriteLog("Parametros Generales " & campos.CampoCodigo(1, 0L) & " no generados", 2)
                Exit Do
            Loop
        Next

        ' This runs after the general parameters loop, so a row 1 saved there can be read back for
        ' the activation below.
        For Each filaFats In tablaParametros.Select("C1=003")
            ' Enlazar rebinds the shared reader, so from here campos reads loyalty records. The
            ' last general parameters record is no longer reachable through it.
            campos.Enlazar(filaFats)
            _progressCallback?.Invoke("Importando Parametros Generales de Fidelización y Puntos " & campos.CampoCodigo(1, 0L) & "...")

            ' Activation always targets general parameters row 1, whatever code this loyalty
            ' record has. AndAlso keeps Leer from running when field 39 is off, and a missing row
            ' 1 skips activation without any log entry.
            If campos.CampoLogico(39) AndAlso parametros.Leer(New Object() {1}) Then
                ' Only this setting is changed on the row Leer loaded, and the row is then saved
                ' again with its other values as they were read.
                parametros.SystemSettings.Activar_Fidelizacion = True
                ' Unlike the per-record saves, a failure here aborts the whole import and returns
                ' the save's exception text. Rows already written stay in place.
                If Not parametros.Grabar(False, True, True, True) Then
                    Return parametros.CadenaExcepcion
                End If
            End If

            ' The loyalty row uses the record code as its key, so each C1=003 record produces its
            ' own row.
            fidelizacion.Nuevo(New Object() {campos.CampoCodigo(1, 0L)})
            ' Five numeric fields of the record feed the points rules, and the four settings after
            ' them are fixed values that do not depend on the record.
            fidelizacion.Fila.Por_Cada_x_Euros = campos.CampoDecimal(82, 0D)
            fidelizacion.Fila.Regalar_x_Puntos = campos.CampoDecimal(83, 0D)
            fidelizacion.Fila.Puntos_Minimos = campos.CampoDecimal(104, 0D)
            fidelizacion.Fila.Puntos_Extras = campos.CampoDecimal(105, 0D)
            fidelizacion.Fila.Importe_Superior_a = campos.CampoDecimal(106, 0D)
            fidelizacion.Fila.DarPuntos_CompraMinima = 0
            fidelizacion.Fila.Cada_Centimo = 0
            fidelizacion.Fila.Son_XX_Puntos = 0
            fidelizacion.Fila.Emitir_Comprobante_Pago = False

            ' This is the same save pattern as for the general parameters: a failed loyalty record
            ' is logged once and skipped.
            Do While Not fidelizacion.Grabar(False, True, True, True)
                ' This has the same two paths as the general parameters save: the first column in
                ' error or no column in error. In both cases one log line is written and Exit Do
                ' leaves the loop.
                For Each columna As DataColumn In fidelizacion.Fila.GetColumnsInError()
                    Dim nombreColumna As String = columna.ColumnName
                    WriteLog("Parametros de Fidelización " & campos.CampoCodigo(1, 0L) & " no generados", 2)
                    Exit Do
                Next
                WriteLog("Parametros de Fidelización " & campos.CampoCodigo(1, 0L) & " no generados", 2)
                Exit Do
            Loop
        Next

        ' Only this review note depends on home delivery being active; the other two are always
        ' logged.
        If AppConfiguration.IsHomeDeliveryActive() Then
            ' The home delivery check runs only at the end, after every row of both loops has been
            ' written or logged.
            WriteLog("Revisar Nuevos parámetros de Servicio a Domicilio en Parámetros Generales", 1)
        End If
        WriteLog("Revisar Nuevos parámetros de Empresa en Parámetros Generales", 1)
        WriteLog("Revisar Nueva configuración de Fidelización y Puntos", 1)

        Return ""
    End Function

End Class


#Region "Menu Tpv"
''' <summary>
''' Holds the state used to load handheld menu groups: handheld parameters, tariff, menu group table
''' and the group currently in progress.
''' </summary>
Public Class HandyMenuLoader

    ''' <summary>
    ''' The whole handheld parameters typed dataset is held here, whereas _gruposMenu holds only the
    ''' menu groups table.
    ''' </summary>
    Private _parametrosHandy As CapaDatos.DsParametrosHandyTPV

    Private _tarifa As Decimal

    Private _gruposMenu As CapaDatos.DsGruposMenu.GruposMenuDataTable

    ''' <summary>
    ''' This class is nested and public, so outside code refers to it as
    ''' HandyMenuLoader.MenuGroupState. Every field it declares is Private.
    ''' </summary>
    Public Class MenuGroupState
        Private _teclas As Dictionary(Of Integer, Integer)

        ''' <summary>
        ''' The elements are MenuGroupItem structures, so an element read from the list is a copy,
        ''' and changing that copy leaves the list entry unchanged.
        ''' </summary>
        Private _items As List(Of MenuGroupItem)

        Private _nombre As String

        Private _codigo As Integer

        Private _importe As Decimal


        ''' <summary>
        ''' This is a read-only auto-property, so it can only be assigned in a constructor or its
        ''' initializer.
        ''' </summary>
        Public ReadOnly Property Caption As String

        ''' <summary>
        ''' The structure is nested inside MenuGroupState, so outside code names it
        ''' HandyMenuLoader.MenuGroupState.MenuGroupItem. Assigning or passing it copies both of its
        ''' fields.
        ''' </summary>
        Public Structure MenuGroupItem
            Private _descripcion As String

            Private _precio As Decimal


        End Structure

    End Class

    ''' <summary>
    ''' The field is typed with the nested class declared above, and it is Nothing until something
    ''' assigns it.
    ''' </summary>
    Private _grupoActual As MenuGroupState

End Class
#End Region
