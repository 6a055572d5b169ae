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

    Public Enum ImportStep

        TraspasaDatosEmpresa = 0

        TraspasaParametrosGenerales = 1

        TraspasaTablasGenerales = 2

    End Enum


    ''' <summary>
    ''' Returns an empty string on success and an error text otherwise. Records that fail to save
    ''' are only logged and do not change the result.
    ''' </summary>
    Public Function ImportFatsSettings() As String

        Dim tablaParametros As New DataTable

        Dim tablaEmpresa As New DataTable

        Dim filaFats As DataRow

        Dim campos As New DatarowFATS

        Dim camposEmpresa As New DatarowFATS

        Dim parametros As New SettingsHeaderValidator

        Dim fidelizacion As New ImportSession

        Dim numeracionInformes As New SyncOptionsB

        Dim configInformes As New SyncOptionsA

        _progressCallback?.Invoke("Importando Tablas de Locales...")

        ' Both tables are loaded before either is checked, so a failure in either returns before
        ' any setting is written.
        tablaParametros = LoadFatsTable(41, 1, 133)
        tablaEmpresa = LoadFatsTable(4, 1, 13)

        If tablaParametros Is Nothing Then
            Return "Error cargando información FATS de Parametros Generales"
        ElseIf tablaEmpresa Is Nothing Then
            Return "Error cargando información FATS de Datos Empresa"
        End If

        WriteLog("--- PARAMETROS GENERALES ---", 1)

        ' Each C1=001 record becomes its own general parameters row, keyed by its code from field
        ' 1.
        For Each filaFats In tablaParametros.Select("C1=001")
            campos.Enlazar(filaFats)
            _progressCallback?.Invoke("Importando Parametros Generales " & campos.CampoCodigo(1, 0L) & "...")

            parametros.Nuevo(New Object() {campos.CampoCodigo(1, 0L)})
            parametros.Fila.Tipo_Precio_Desglose_Almacen = campos.CampoDecimal(65, 1D)
            parametros.Fila.Abc_Plus = campos.CampoLogico(107)
            parametros.Fila.ABC_PlusDepartamentos = False
            parametros.Fila.Plus_Dtos = campos.CampoLogico(109)
            parametros.Fila.Plus_Empleados = campos.CampoLogico(110)
            parametros.Fila.Departamento_Ventas = campos.CampoLogico(112)
            parametros.Fila.Departamentos_Personal = campos.CampoLogico(113)
            parametros.Fila.Departamentos_General = campos.CampoLogico(114)
            parametros.Fila.Departamentos_Desglosado = campos.CampoLogico(121)
            parametros.Fila.Plus_Venta = campos.CampoLogico(115)
            parametros.Fila.Plus_Personal = campos.CampoLogico(116)
            parametros.Fila.Plus_General = campos.CampoLogico(117)
            parametros.Fila.Plus_Depar_Venta = campos.CampoLogico(118)
            parametros.Fila.Plus_Depar_Personal = campos.CampoLogico(119)
            parametros.Fila.Plus_Depar_General = campos.CampoLogico(120)
            parametros.Fila.Plus_Desglosado = campos.CampoLogico(122)
            parametros.Fila.Nombre_Impuesto_Largo = campos.CampoString(130, 0)
            parametros.Fila.Nombre_Impuesto_Corto = campos.CampoString(131, 0)

            ' The file is read again for every record. When it returns Nothing, every report flag
            ' falls back to False in the Else branch.
            Dim informes() As Boolean = ArticleImporter.ReadReportFlags(_rutaImportacion & "\NumeracionInformes.txt")
            If informes IsNot Nothing Then
                ' The indices are positions in the flag array and are not contiguous. For example,
                ' 65 feeds Seguimiento_Articulo while 17 is never read. The array must hold at
                ' least 66 entries, or index 65 throws.
                parametros.Fila.Apuntes_Caja = informes(1)
                parametros.Fila.Tickets_Barra = informes(2)
                parametros.Fila.Tickets_Mesas = informes(3)
                ' Facturas_Albaranes has no flag in the file and is False in both branches.
                parametros.Fila.Facturas_Albaranes = False
                parametros.Fila.Resumen_Total = informes(4)
                parametros.Fila.InfDepar_Ventas = informes(5)
                parametros.Fila.InfPlus_Depar_Personal = informes(6)
                parametros.Fila.InfPlus_Depar_General = informes(7)
                parametros.Fila.Horas = informes(14)
                parametros.Fila.Detalle_Horas = informes(15)
                parametros.Fila.Articulos_Horas = informes(16)
                parametros.Fila.Seguimiento_Articulo = informes(65)
                parametros.Fila.Anulaciones = informes(18)
                parametros.Fila.Empleados = informes(19)
                parametros.Fila.Resumen_Diario = informes(20)
                parametros.Fila.Total_Ventas = informes(21)
                parametros.Fila.Arqueo_Caja = informes(22)
                parametros.Fila.Abonos = informes(23)
                parametros.Fila.Comisiones = informes(24)
                parametros.Fila.Comisiones_Plus = informes(25)
                parametros.Fila.Traspaso_Hotel = informes(26)
                parametros.Fila.Mesas = informes(27)
                parametros.Fila.Facturas_Pendientes = informes(28)
                parametros.Fila.Invitaciones = informes(29)
                parametros.Fila.Personal = informes(30)
                parametros.Fila.Propinas = informes(31)
                parametros.Fila.Invitaciones_Mesas = informes(32)
                parametros.Fila.Menus = informes(33)
                parametros.Fila.FastFood = informes(34)
                parametros.Fila.Tickedts_Agrupados = informes(37)
                parametros.Fila.Descuentos = informes(38)
                parametros.Fila.Resumen_Iva = informes(47)
                parametros.Fila.InfPlus_Empleados = informes(48)
                parametros.Fila.Plus_Descuentos = informes(51)
                parametros.Fila.Tickets_Empleados = informes(53)
                parametros.Fila.InfAbc_Plus = informes(55)
                parametros.Fila.Combinados = informes(56)
                parametros.Fila.Agrupacion_Plus = informes(58)
                parametros.Fila.Packs = informes(59)
                parametros.Fila.InfDepar_Desglosado = informes(61)
                parametros.Fila.InfPlus_Desglosados = informes(62)
                parametros.Fila.Dias_Semana = informes(63)
                parametros.Fila.Anulaciones_Mesas = informes(64)
                parametros.Fila.Caja_Por_Conceptos = False
                parametros.Fila.Albaranes = False
                ' From here down, both branches assign the same language, demo and miscellaneous
                ' defaults. A change to one branch has to be repeated in the other.
                parametros.Fila.Idioma1_Activo = True
                parametros.Fila.Idioma2_Activo = False
                parametros.Fila.Idioma3_Activo = False
                parametros.Fila.Idioma4_Activo = False
                parametros.Fila.Descripcion_Idioma1 = ""
                parametros.Fila.Descripcion_Idioma2 = ""
                parametros.Fila.Descripcion_Idioma3 = ""
                parametros.Fila.Descripcion_Idioma4 = ""
                parametros.Fila.Ruta_Bandera_Idioma1 = ""
                parametros.Fila.Ruta_Bandera_Idioma2 = ""
                parametros.Fila.Ruta_Bandera_Idioma3 = ""
                parametros.Fila.Ruta_Bandera_Idioma4 = ""
                parametros.Fila.Activar_Idioma_Venta_Carta = False
                parametros.Fila.InvitacionesMotivos = False
                parametros.Fila.InvitacionesMotivosAgrupado = False
                parametros.Fila.Departamentos_Empleados = False
                parametros.Fila.InfDepartamentos_Empleados = False
                parametros.Fila.DiferenciaPrecios = False
                parametros.Fila.Opcion_Buscador = 1
                parametros.Fila.Comisiones_Plus_Repartidores = False
                parametros.Fila.Comisiones_Repartidores = False
                parametros.Fila.Activar_Demo_Vending = False
                parametros.Fila.Activar_Demo_Jalsavelnda = False
                parametros.Fila.Diseno_Reservas_Hosteleria = ""
                parametros.Fila.LineasDetalle_CajonAutom = False
            Else
                parametros.Fila.Apuntes_Caja = False
                parametros.Fila.Tickets_Barra = False
                parametros.Fila.Tickets_Mesas = False
                parametros.Fila.Facturas_Albaranes = False
                parametros.Fila.Resumen_Total = False
                parametros.Fila.InfDepar_Ventas = False
                parametros.Fila.InfPlus_Depar_Personal = False
                parametros.Fila.InfPlus_Depar_General = False
                parametros.Fila.Horas = False
                parametros.Fila.Detalle_Horas = False
                parametros.Fila.Articulos_Horas = False
                parametros.Fila.Seguimiento_Articulo = False
                parametros.Fila.Anulaciones = False
                parametros.Fila.Empleados = False
                parametros.Fila.Resumen_Diario = False
                parametros.Fila.Total_Ventas = False
                parametros.Fila.Arqueo_Caja = False
                parametros.Fila.Abonos = False
                parametros.Fila.Comisiones = False
                parametros.Fila.Comisiones_Plus = False
                parametros.Fila.Traspaso_Hotel = False
                parametros.Fila.Mesas = False
                parametros.Fila.Facturas_Pendientes = False
                parametros.Fila.Invitaciones = False
                parametros.Fila.Personal = False
                parametros.Fila.Propinas = False
                parametros.Fila.Invitaciones_Mesas = False
                parametros.Fila.Menus = False
                parametros.Fila.FastFood = False
                parametros.Fila.Tickedts_Agrupados = False
                parametros.Fila.Descuentos = False
                parametros.Fila.Resumen_Iva = False
                parametros.Fila.InfPlus_Empleados = False
                parametros.Fila.Plus_Descuentos = False
                parametros.Fila.Tickets_Empleados = False
                parametros.Fila.InfAbc_Plus = False
                parametros.Fila.Combinados = False
                parametros.Fila.Agrupacion_Plus = False
                parametros.Fila.Packs = False
                parametros.Fila.InfDepar_Desglosado = False
                parametros.Fila.InfPlus_Desglosados = False
                parametros.Fila.Dias_Semana = False
                parametros.Fila.Anulaciones_Mesas = False
                parametros.Fila.Caja_Por_Conceptos = False
                parametros.Fila.Albaranes = False
                parametros.Fila.Idioma1_Activo = True
                parametros.Fila.Idioma2_Activo = False
                parametros.Fila.Idioma3_Activo = False
                parametros.Fila.Idioma4_Activo = False
                parametros.Fila.Descripcion_Idioma1 = ""
                parametros.Fila.Descripcion_Idioma2 = ""
                parametros.Fila.Descripcion_Idioma3 = ""
                parametros.Fila.Descripcion_Idioma4 = ""
                parametros.Fila.Ruta_Bandera_Idioma1 = ""
                parametros.Fila.Ruta_Bandera_Idioma2 = ""
                parametros.Fila.Ruta_Bandera_Idioma3 = ""
                parametros.Fila.Ruta_Bandera_Idioma4 = ""
                parametros.Fila.Activar_Idioma_Venta_Carta = False
                parametros.Fila.InvitacionesMotivos = False
                parametros.Fila.InvitacionesMotivosAgrupado = False
                parametros.Fila.Departamentos_Empleados = False
                parametros.Fila.InfDepartamentos_Empleados = False
                parametros.Fila.DiferenciaPrecios = False
                parametros.Fila.Opcion_Buscador = 1
                parametros.Fila.Comisiones_Plus_Repartidores = False
                parametros.Fila.Comisiones_Repartidores = False
                parametros.Fila.Activar_Demo_Vending = False
                parametros.Fila.Activar_Demo_Jalsavelnda = False
                parametros.Fila.Diseno_Reservas_Hosteleria = ""
                parametros.Fila.LineasDetalle_CajonAutom = False
            End If

            ' Field 23 is converted from minutes to HH:MM and feeds both this value and
            ' Tiempo_Cierre_Mesas.
            parametros.Fila.Tiempo_Apertura_Mesas_Anterior = campos.CampoMinutosaHHMM(23)
            parametros.Fila.Impresora_Informes = campos.CampoCodigo(8, 0L)
            parametros.Fila.Impresora_Cajon = campos.CampoCodigo(9, 0L)
            parametros.Fila.Informes_Codigo_Desc = campos.CampoDecimal(63, 0D)
            parametros.Fila.Hora_Informes = campos.CampoLogico(45)
            parametros.Fila.Impresora_CintaControl = campos.CampoCodigo(12, 0L)
            parametros.Fila.Usar_ParamGeneral_ParamTerminal = campos.CampoDecimal(64, 0D)
            parametros.Fila.Numero_Cocina = campos.CampoDecimal(20, 0D)
            parametros.Fila.Agrupacion1 = campos.CampoString(60, 0)
            parametros.Fila.Agrupacion2 = campos.CampoString(61, 0)
            parametros.Fila.Agrupacion3 = campos.CampoString(62, 0)
            parametros.Fila.Act_Stock_Recibir_Comunicaciones = campos.CampoLogico(46)
            parametros.Fila.Activar_Fidelizacion = False
            parametros.Fila.Num_Comanda_SDO = campos.CampoDecimal(7, 0D)
            parametros.Fila.Activar_Trazabilidad = False
            parametros.Fila.Num_Decimales_Precio_Venta = zDecimales.PrecioParaTotal
            parametros.Fila.Num_Decimales_Unidades_Venta = zDecimales.Uds
            parametros.Fila.Plu_Entregas_Cta_Encargos = campos.CampoDecimal(128, 0D)
            parametros.Fila.Al_Cerrar_Dia_Con_Turno = 1
            parametros.Fila.Al_Cerrar_Dia_Sin_Turno = 1
            parametros.Fila.Tiempo_Cierre_Mesas = campos.CampoMinutosaHHMM(23)
            parametros.Fila.Digitos_Numero_Cocina = 3
            parametros.Fila.Omitir_Unid_Act_Almacen = False
            parametros.Fila.Tipo_Control_Stock = 2
            parametros.Fila.AvisarEnTpv_StockNegativo = False
            parametros.Fila.Facturas_Rectificativas = False
            parametros.Fila.Precio_Mitades_Fastfood = 1
            parametros.Fila.NoSumarImporteEnCaja_ValesRecibidos = False
            parametros.Fila.Tipo_Oferta_SDO = 1
            parametros.Fila.Tipo_Precio_Oferta = 0
            parametros.Fila.Dto_Oferta = 0
            parametros.Fila.Aplicar_OfertaSDO_En_Tickets = False
            parametros.Fila.Usar_DirecTel_En_Comandas_SDO = False
            parametros.Fila.UnificarClientesSDO = False
            parametros.Fila.Abonos_Documentos = False
            parametros.Fila.Activar_Trazabilidad = False
            parametros.Fila.Punto_Verde_En_Compras = False
            parametros.Fila.Punto_Verde_En_Ventas = False
            parametros.Fila.PrecioCosteAlbaCompra_PorArticulo_PorAlmacen = 1
            parametros.Fila.PrecioCosteBeneficio_PorArticulo_PorAlmacen = 1
            parametros.Fila.SerieFacturacion_Por_Defecto = ""
            parametros.Fila.NoHacerFacturasGestion_SiFechaSistemaDiferente = True
            parametros.Fila.SerieCompras_Por_Defecto = ""
            parametros.Fila.Activar_NumerosDeSerie = False
            parametros.Fila.Numero_Consumiciones = 0
            parametros.Fila.Tipo_Impresion_Informes = 1
            parametros.Fila.CierreCentralizado_HoraInformes = False
            parametros.Fila.CierreCentralizado_ImpresionDINA4 = False
            parametros.Fila.CierreCentralizado_ImpresoraInformes = 0
            parametros.Fila.CierreCentralizado_ListarInformesPor = 1
            parametros.Fila.Suplementos = False
            parametros.Fila.Aperturas_Cajon = False
            parametros.Fila.Proporciones = False
            parametros.Fila.Margenes = False
            parametros.Fila.Doc_Empleado_Resumido = False
            parametros.Fila.Consumiciones = False
            parametros.Fila.Entradas_RelacionesPublicas = False
            parametros.Fila.Opc_Consumiciones = False
            parametros.Fila.Visualizar_Coste_EnVenta = True
            parametros.Fila.Visualizar_Beneficio_EnVenta = True
            parametros.Fila.Visualizar_Unidades_EnComprobacionStock = True
            parametros.Fila.Avisar_Salida_Handy = 0
            parametros.Fila.Control_Acceso_Clientes = False
            parametros.Fila.Plus_Productos_Servicios = False
            parametros.Fila.Productos_Servicios_Empleados = False
            parametros.Fila.Exportar_ComprobacionStock = 0
            parametros.Fila.Detalle_PlusTyC = False
            parametros.Fila.Plus_Por_Salones = False
            parametros.Fila.Num_AperturasCajon_Detallado = False
            parametros.Fila.Num_DiasSemana = False
            parametros.Fila.Num_Plus_por_Salon = False
            parametros.Fila.TotalVentas = False
            parametros.Fila.IvaAbonos = False
            parametros.Fila.CajaTerminales = False
            parametros.Fila.Activar_Idiomas_EnDocumentos = False
            parametros.Fila.NoVerderBonos_SinClienteAsignado = False
            parametros.Fila.MultiCajon = 0
            parametros.Fila.EntradaCiegaAlbaC = False
            parametros.Fila.PedirFechaEncargosPan = False
            parametros.Fila.Descripcion_ACuenta = "A CTA."
            parametros.Fila.EnPlus_HeredarColorDepar = False
            parametros.Fila.Traspasos = False
            parametros.Fila.Traspasos_Mesas = False
            parametros.Fila.Color_Tecla_Base = 13032164
            parametros.Fila.Color_Tecla_Texto = 2171169
            parametros.Fila.NoAbrirCaja_SiFechaSiatemaDiferente = True
            parametros.Fila.EmpleadosCierres = False
            parametros.Fila.PreguntarEnviarEmail_AlCrearCliente_Pel = False
            parametros.Fila.DocumentosConComprobante = False
            parametros.Fila.EnDivisionDeMesas_Tpv = 0
            parametros.Fila.EnSeparacionDeMesas_Tpv = 0
            parametros.Fila.ActivarReservas = 1
            parametros.Fila.Opciones_NumeracionInformes = 0
            parametros.Fila.NumeroReferenciaAnulaciones = 0
            parametros.Fila.Sincronizacion_Activar = False
            parametros.Fila.Sincronizacion_IDBaseDatos = ""
            parametros.Fila.Sincronizacion_IPAgenteRemoto = ""
            parametros.Fila.Sincronizacion_NombreMaquinaAgente = ""
            parametros.Fila.Sincronizacion_PuertoAgenteRemoto = 9022
            parametros.Fila.Sincronizacion_TokenAcceso = ""
            parametros.Fila.Sincronizacion_IntervaloEnvio = 0
            parametros.Fila.Sincronizacion_IntervaloRecepcion = 0
            parametros.Fila.Sincronizacion_DescripcionBD = ""
            parametros.Fila.NumComandaWeblink = 0
            parametros.Fila.ControlFiscalActivo = False
            parametros.Fila.ControlFiscalTipo = 0
            parametros.Fila.NIF_EmisorPorDefecto = ""
            ' All twelve numbering options are switched off before Label is read, so
            ' NuevaNumeracionInformes always stores the all-off label. The same object is reused
            ' for every record.
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe01, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe02, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe03, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe04, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe05, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe06, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe07, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe08, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe09, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe10, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe11, False)
            numeracionInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Informe12, False)
            parametros.Fila.NuevaNumeracionInformes = numeracionInformes.Label
            ' Nothing here sets options on configInformes, so its label is the one it had when
            ' created.
            parametros.Fila.NuevaConfigInformes = configInformes.Label
            parametros.Fila.ImporteMaximoFacturarComanda = 0

            ' The loop ends only when the save succeeds or the row reports a column in error. In
            ' the error case one failure line is logged for this record, and the import moves on
            ' to the next record instead of stopping.
            Do While Not parametros.Grabar(False, True, True, True)
                For Each columna As DataColumn In parametros.Fila.GetColumnsInError()
                    Dim nombreColumna As String = columna.ColumnName
                    WriteLog("Parametros Generales " & campos.CampoCodigo(1, 0L) & " no generados", 2)
                    Exit Do
                Next
            Loop
        Next

        ' This runs after the general parameters loop, so a row 1 saved there can be read back for
        ' the activation below.
        For Each filaFats In tablaParametros.Select("C1=003")
            campos.Enlazar(filaFats)
            _progressCallback?.Invoke("Importando Parametros Generales de Fidelización y Puntos " & campos.CampoCodigo(1, 0L) & "...")

            ' Activation always targets general parameters row 1, whatever code this loyalty
            ' record has. AndAlso keeps Leer from running when field 39 is off, and a missing row
            ' 1 skips activation without any log entry.
            If campos.CampoLogico(39) AndAlso parametros.Leer(New Object() {1}) Then
                parametros.Fila.Activar_Fidelizacion = True
                ' Unlike the per-record saves, a failure here aborts the whole import and returns
                ' the save's exception text. Rows already written stay in place.
                If Not parametros.Grabar(False, True, True, True) Then
                    Return parametros.CadenaExcepcion
                End If
            End If

            ' The loyalty row uses the record code as its key, so each C1=003 record produces its
            ' own row.
            fidelizacion.Nuevo(New Object() {campos.CampoCodigo(1, 0L)})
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
                For Each columna As DataColumn In fidelizacion.Fila.GetColumnsInError()
                    Dim nombreColumna As String = columna.ColumnName
                    WriteLog("Parametros de Fidelización " & campos.CampoCodigo(1, 0L) & " no generados", 2)
                    Exit Do
                Next
            Loop
        Next

        ' Only this review note depends on home delivery being active; the other two are always
        ' logged.
        If AppConfiguration.IsHomeDeliveryActive() Then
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

    Private _parametrosHandy As CapaDatos.DsParametrosHandyTPV

    Private _tarifa As Decimal

    Private _gruposMenu As CapaDatos.DsGruposMenu.GruposMenuDataTable

    Public Class MenuGroupState
        Private _teclas As Dictionary(Of Integer, Integer)

        Private _items As List(Of MenuGroupItem)

        Private _nombre As String

        Private _codigo As Integer

        Private _importe As Decimal


        ''' <summary>
        ''' This is a read-only auto-property, so it can only be assigned in a constructor or its
        ''' initializer.
        ''' </summary>
        Public ReadOnly Property Caption As String

        Public Structure MenuGroupItem
            Private _descripcion As String

            Private _precio As Decimal


        End Structure

    End Class

    Private _grupoActual As MenuGroupState

End Class
#End Region
