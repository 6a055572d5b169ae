Imports CapaUtil

Partial Public Class ArticleImporter

	''' <summary>
	''' Folder holding NumeracionInformes.txt. A backslash and the file name are appended to it, so
	''' it should not end in a backslash.
	''' </summary>
	Private _sourcePath As String

	''' <summary>
	''' Imports general parameters (rows with C1 = 001) and loyalty parameters (rows with C1 = 003)
	''' from the FATS table. Returns an empty string on success and a message on failure. Records
	''' that fail to save are logged and skipped. The exception is the loyalty switch: a failed save
	''' of it ends the import at once.
	''' </summary>
	Public Function ImportGeneralParams() As String

		Dim ds As DataTable = New DataTable
		Dim dr As DataRow
		Dim drFATS As DatarowFATS = New DatarowFATS
		Dim drFATS2 As DatarowFATS = New DatarowFATS

		Dim cParamG As SettingsHeaderValidator = New SettingsHeaderValidator
		Dim cParamFidelizacionGenerales As ImportSession = New ImportSession
		Dim cParamDatosInformes As SyncOptionsB = New SyncOptionsB
		Dim cParamConfigInformes As SyncOptionsA = New SyncOptionsA

		' The field is copied to a local so the check and the call use the same reference. With no
		' handler set, progress messages are dropped.
		Dim handler As ProgressHandler = _progressHandler
		If handler IsNot Nothing Then
			handler.Invoke("Importando Tablas de Locales...")
		End If

		' Nothing means the table could not be loaded. The method then returns before anything is
		' written or logged.
		ds = LoadFatsTable(41, 1, 111)
		If ds Is Nothing Then
			Return "Error cargando información FATS de Parametros Generales"
		End If

		WriteLog("--- PARAMETROS GENERALES ---", 1)

		Dim drParamG As DataRow()
		' cParamG, drFATS and both report objects are created once above and reused for every
		' matching row.
		drParamG = ds.Select("C1=001")
		For Each dr In drParamG
			drFATS.Enlazar(dr)

			handler = _progressHandler
			If handler IsNot Nothing Then
				handler.Invoke("Importando Parametros Generales " & drFATS.CampoCodigo(1, 0) & "...")
			End If

			' Nuevo must come before any property is set. The record is keyed by the row's code in
			' field 1.
			cParamG.Nuevo(drFATS.CampoCodigo(1, 0))
			cParamG.pTPV_Normal.Tipo_Precio_Desglose_Almacen = drFATS.CampoDecimal(65, 1)

			' Tax names are fixed here and are not read from the source.
			cParamG.pTPV_Normal.Nombre_Impuesto_Largo = "IVA"
			cParamG.pTPV_Normal.Nombre_Impuesto_Corto = "IVA"

			' The flag file is read again for every general parameter row. Indices up to 62 are
			' read, so a non-Nothing array needs at least 63 elements, or IndexOutOfRangeException
			' ends the import. Index 0 is never read.
			Dim vNum As Boolean() = ReadReportFlags(_sourcePath + "\NumeracionInformes.txt")
			' Both branches set the same non-report defaults, such as languages, the search option
			' and the demo switches. A change to one branch must be repeated in the other.
			If vNum IsNot Nothing Then
				cParamG.pTPV_Normal.Apuntes_Caja = vNum(1)
				cParamG.pTPV_Normal.Tickets_Barra = vNum(2)
				' Reports with no position in the file are always False, even when the file is
				' read.
				cParamG.pTPV_Normal.Tickets_Mesas = False
				cParamG.pTPV_Normal.Facturas_Albaranes = False
				cParamG.pTPV_Normal.Resumen_Total = False
				cParamG.pTPV_Normal.InfDepar_Ventas = vNum(4)
				cParamG.pTPV_Normal.InfPlus_Depar_Personal = vNum(5)
				cParamG.pTPV_Normal.InfPlus_Depar_General = vNum(6)
				cParamG.pTPV_Normal.Horas = vNum(14)
				cParamG.pTPV_Normal.Detalle_Horas = vNum(15)
				cParamG.pTPV_Normal.Articulos_Horas = vNum(16)
				cParamG.pTPV_Normal.Seguimiento_Articulo = False
				cParamG.pTPV_Normal.Anulaciones = vNum(18)
				cParamG.pTPV_Normal.Empleados = vNum(19)
				cParamG.pTPV_Normal.Resumen_Diario = vNum(20)
				cParamG.pTPV_Normal.Total_Ventas = vNum(21)
				cParamG.pTPV_Normal.Arqueo_Caja = vNum(22)
				cParamG.pTPV_Normal.Abonos = vNum(23)
				cParamG.pTPV_Normal.Comisiones = vNum(24)
				cParamG.pTPV_Normal.Comisiones_Plus = vNum(25)
				cParamG.pTPV_Normal.Traspaso_Hotel = False
				cParamG.pTPV_Normal.Mesas = False
				cParamG.pTPV_Normal.Facturas_Pendientes = False
				cParamG.pTPV_Normal.Invitaciones = False
				cParamG.pTPV_Normal.Personal = vNum(30)
				cParamG.pTPV_Normal.Propinas = False
				cParamG.pTPV_Normal.Invitaciones_Mesas = False
				cParamG.pTPV_Normal.Menus = False
				cParamG.pTPV_Normal.FastFood = False
				cParamG.pTPV_Normal.Tickedts_Agrupados = vNum(37)
				cParamG.pTPV_Normal.Descuentos = vNum(38)
				cParamG.pTPV_Normal.Resumen_Iva = vNum(47)
				cParamG.pTPV_Normal.InfPlus_Empleados = vNum(48)
				cParamG.pTPV_Normal.Plus_Descuentos = vNum(51)
				cParamG.pTPV_Normal.Tickets_Empleados = vNum(53)
				cParamG.pTPV_Normal.InfAbc_Plus = vNum(55)
				cParamG.pTPV_Normal.Combinados = False
				cParamG.pTPV_Normal.Agrupacion_Plus = False
				cParamG.pTPV_Normal.Packs = False
				cParamG.pTPV_Normal.InfDepar_Desglosado = False
				cParamG.pTPV_Normal.InfPlus_Desglosados = vNum(62)
				cParamG.pTPV_Normal.Dias_Semana = False
				cParamG.pTPV_Normal.Anulaciones_Mesas = False
				cParamG.pTPV_Normal.Caja_Por_Conceptos = False
				cParamG.pTPV_Normal.Albaranes = False
				cParamG.pTPV_Normal.Abc_Plus = False
				cParamG.pTPV_Normal.ABC_PlusDepartamentos = False
				cParamG.pTPV_Normal.Plus_Dtos = False
				cParamG.pTPV_Normal.Plus_Empleados = False
				cParamG.pTPV_Normal.Departamento_Ventas = False
				cParamG.pTPV_Normal.Departamentos_Personal = False
				cParamG.pTPV_Normal.Departamentos_General = False
				cParamG.pTPV_Normal.Departamentos_Desglosado = False
				cParamG.pTPV_Normal.Plus_Venta = False
				cParamG.pTPV_Normal.Plus_Personal = False
				cParamG.pTPV_Normal.Plus_General = False
				cParamG.pTPV_Normal.Plus_Depar_Venta = False
				cParamG.pTPV_Normal.Plus_Depar_Personal = False
				cParamG.pTPV_Normal.Plus_Depar_General = False
				cParamG.pTPV_Normal.Plus_Desglosado = False

				cParamG.pTPV_Normal.Idioma1_Activo = True
				cParamG.pTPV_Normal.Idioma2_Activo = False
				cParamG.pTPV_Normal.Idioma3_Activo = False
				cParamG.pTPV_Normal.Idioma4_Activo = False
				cParamG.pTPV_Normal.Descripcion_Idioma1 = ""
				cParamG.pTPV_Normal.Descripcion_Idioma2 = ""
				cParamG.pTPV_Normal.Descripcion_Idioma3 = ""
				cParamG.pTPV_Normal.Descripcion_Idioma4 = ""
				cParamG.pTPV_Normal.Ruta_Bandera_Idioma1 = ""
				cParamG.pTPV_Normal.Ruta_Bandera_Idioma2 = ""
				cParamG.pTPV_Normal.Ruta_Bandera_Idioma3 = ""
				cParamG.pTPV_Normal.Ruta_Bandera_Idioma4 = ""
				cParamG.pTPV_Normal.Activar_Idioma_Venta_Carta = False

				cParamG.pTPV_Normal.InvitacionesMotivos = False
				cParamG.pTPV_Normal.InvitacionesMotivosAgrupado = False

				cParamG.pTPV_Normal.Departamentos_Empleados = False
				cParamG.pTPV_Normal.InfDepartamentos_Empleados = False

				cParamG.pTPV_Normal.DiferenciaPrecios = False
				cParamG.pTPV_Normal.Opcion_Buscador = 1

				cParamG.pTPV_Normal.Comisiones_Plus_Repartidores = False
				cParamG.pTPV_Normal.Comisiones_Repartidores = False

				cParamG.pTPV_Normal.Activar_Demo_Vending = False
				cParamG.pTPV_Normal.Activar_Demo_Jalsavelnda = False

				cParamG.pTPV_Normal.Diseno_Reservas_Hosteleria = ""

				cParamG.pTPV_Normal.LineasDetalle_CajonAutom = False

			Else
				' Without flag data every report is off. The remaining values match the branch
				' above.
				cParamG.pTPV_Normal.Apuntes_Caja = False
				cParamG.pTPV_Normal.Tickets_Barra = False
				cParamG.pTPV_Normal.Tickets_Mesas = False
				cParamG.pTPV_Normal.Facturas_Albaranes = False
				cParamG.pTPV_Normal.Resumen_Total = False
				cParamG.pTPV_Normal.InfDepar_Ventas = False
				cParamG.pTPV_Normal.InfPlus_Depar_Personal = False
				cParamG.pTPV_Normal.InfPlus_Depar_General = False
				cParamG.pTPV_Normal.Horas = False
				cParamG.pTPV_Normal.Detalle_Horas = False
				cParamG.pTPV_Normal.Articulos_Horas = False
				cParamG.pTPV_Normal.Seguimiento_Articulo = False
				cParamG.pTPV_Normal.Anulaciones = False
				cParamG.pTPV_Normal.Empleados = False
				cParamG.pTPV_Normal.Resumen_Diario = False
				cParamG.pTPV_Normal.Total_Ventas = False
				cParamG.pTPV_Normal.Arqueo_Caja = False
				cParamG.pTPV_Normal.Abonos = False
				cParamG.pTPV_Normal.Comisiones = False
				cParamG.pTPV_Normal.Comisiones_Plus = False
				cParamG.pTPV_Normal.Traspaso_Hotel = False
				cParamG.pTPV_Normal.Mesas = False
				cParamG.pTPV_Normal.Facturas_Pendientes = False
				cParamG.pTPV_Normal.Invitaciones = False
				cParamG.pTPV_Normal.Personal = False
				cParamG.pTPV_Normal.Propinas = False
				cParamG.pTPV_Normal.Invitaciones_Mesas = False
				cParamG.pTPV_Normal.Menus = False
				cParamG.pTPV_Normal.FastFood = False
				cParamG.pTPV_Normal.Tickedts_Agrupados = False
				cParamG.pTPV_Normal.Descuentos = False
				cParamG.pTPV_Normal.Resumen_Iva = False
				cParamG.pTPV_Normal.InfPlus_Empleados = False
				cParamG.pTPV_Normal.Plus_Descuentos = False
				cParamG.pTPV_Normal.Tickets_Empleados = False
				cParamG.pTPV_Normal.InfAbc_Plus = False
				cParamG.pTPV_Normal.Combinados = False
				cParamG.pTPV_Normal.Agrupacion_Plus = False
				cParamG.pTPV_Normal.Packs = False
				cParamG.pTPV_Normal.InfDepar_Desglosado = False
				cParamG.pTPV_Normal.InfPlus_Desglosados = False
				cParamG.pTPV_Normal.Dias_Semana = False
				cParamG.pTPV_Normal.Anulaciones_Mesas = False
				cParamG.pTPV_Normal.Caja_Por_Conceptos = False
				cParamG.pTPV_Normal.Albaranes = False
				cParamG.pTPV_Normal.ABC_PlusDepartamentos = False
				cParamG.pTPV_Normal.Abc_Plus = False
				cParamG.pTPV_Normal.Plus_Dtos = False
				cParamG.pTPV_Normal.Plus_Empleados = False
				cParamG.pTPV_Normal.Departamento_Ventas = False
				cParamG.pTPV_Normal.Departamentos_Personal = False
				cParamG.pTPV_Normal.Departamentos_General = False
				cParamG.pTPV_Normal.Departamentos_Desglosado = False
				cParamG.pTPV_Normal.Plus_Venta = False
				cParamG.pTPV_Normal.Plus_Personal = False
				cParamG.pTPV_Normal.Plus_General = False
				cParamG.pTPV_Normal.Plus_Depar_Venta = False
				cParamG.pTPV_Normal.Plus_Depar_Personal = False
				cParamG.pTPV_Normal.Plus_Depar_General = False
				cParamG.pTPV_Normal.Plus_Desglosado = False

				cParamG.pTPV_Normal.Idioma1_Activo = True
				cParamG.pTPV_Normal.Idioma2_Activo = False
				cParamG.pTPV_Normal.Idioma3_Activo = False
				cParamG.pTPV_Normal.Idioma4_Activo = False
				cParamG.pTPV_Normal.Descripcion_Idioma1 = ""
				cParamG.pTPV_Normal.Descripcion_Idioma2 = ""
				cParamG.pTPV_Normal.Descripcion_Idioma3 = ""
				cParamG.pTPV_Normal.Descripcion_Idioma4 = ""
				cParamG.pTPV_Normal.Ruta_Bandera_Idioma1 = ""
				cParamG.pTPV_Normal.Ruta_Bandera_Idioma2 = ""
				cParamG.pTPV_Normal.Ruta_Bandera_Idioma3 = ""
				cParamG.pTPV_Normal.Ruta_Bandera_Idioma4 = ""
				cParamG.pTPV_Normal.Activar_Idioma_Venta_Carta = False

				cParamG.pTPV_Normal.InvitacionesMotivos = False
				cParamG.pTPV_Normal.InvitacionesMotivosAgrupado = False

				cParamG.pTPV_Normal.Departamentos_Empleados = False
				cParamG.pTPV_Normal.InfDepartamentos_Empleados = False

				cParamG.pTPV_Normal.DiferenciaPrecios = False
				cParamG.pTPV_Normal.Opcion_Buscador = 1

				cParamG.pTPV_Normal.Comisiones_Plus_Repartidores = False
				cParamG.pTPV_Normal.Comisiones_Repartidores = False

				cParamG.pTPV_Normal.Activar_Demo_Vending = False
				cParamG.pTPV_Normal.Activar_Demo_Jalsavelnda = False

				cParamG.pTPV_Normal.Diseno_Reservas_Hosteleria = ""

				cParamG.pTPV_Normal.LineasDetalle_CajonAutom = False
			End If

			' Field 23 feeds both this value and Tiempo_Cierre_Mesas below.
			cParamG.pTPV_Normal.Tiempo_Apertura_Mesas_Anterior = drFATS.CampoMinutosaHHMM(23)
			cParamG.pTPV_Normal.Impresora_Informes = drFATS.CampoCodigo(8, 0)
			cParamG.pTPV_Normal.Impresora_Cajon = drFATS.CampoCodigo(9, 0)
			cParamG.pTPV_Normal.Informes_Codigo_Desc = drFATS.CampoDecimal(63, 0)
			cParamG.pTPV_Normal.Hora_Informes = drFATS.CampoLogico(45)
			cParamG.pTPV_Normal.Impresora_CintaControl = drFATS.CampoCodigo(12, 0)
			cParamG.pTPV_Normal.Usar_ParamGeneral_ParamTerminal = drFATS.CampoDecimal(64, 0)
			cParamG.pTPV_Normal.Numero_Cocina = 0
			cParamG.pTPV_Normal.Agrupacion1 = drFATS.CampoString(60, 0)
			cParamG.pTPV_Normal.Agrupacion2 = drFATS.CampoString(61, 0)
			cParamG.pTPV_Normal.Agrupacion3 = drFATS.CampoString(62, 0)
			cParamG.pTPV_Normal.Act_Stock_Recibir_Comunicaciones = drFATS.CampoLogico(46)

			' Always False here, and the loyalty loop below may turn it on. That loop must stay
			' after this one, or this default would overwrite its result.
			cParamG.pTPV_Normal.Activar_Fidelizacion = False

			cParamG.pTPV_Normal.Num_Comanda_SDO = drFATS.CampoDecimal(7, 0)
			cParamG.pTPV_Normal.Activar_Trazabilidad = False

			' Decimal counts come from the current application settings, not from the source.
			cParamG.pTPV_Normal.Num_Decimales_Precio_Venta = zDecimales.PrecioParaTotal
			cParamG.pTPV_Normal.Num_Decimales_Unidades_Venta = zDecimales.Uds
			cParamG.pTPV_Normal.Plu_Entregas_Cta_Encargos = 0
			cParamG.pTPV_Normal.Al_Cerrar_Dia_Con_Turno = 1
			cParamG.pTPV_Normal.Al_Cerrar_Dia_Sin_Turno = 1
			cParamG.pTPV_Normal.Tiempo_Cierre_Mesas = drFATS.CampoMinutosaHHMM(23)
			cParamG.pTPV_Normal.Digitos_Numero_Cocina = 3
			cParamG.pTPV_Normal.Omitir_Unid_Act_Almacen = False
			cParamG.pTPV_Normal.Tipo_Control_Stock = 2

			cParamG.pTPV_Normal.AvisarEnTpv_StockNegativo = False
			cParamG.pTPV_Normal.NoSumarImporteEnCaja_ValesRecibidos = False

			cParamG.pTPV_Normal.Facturas_Rectificativas = False
			cParamG.pTPV_Normal.Precio_Mitades_Fastfood = 1
			cParamG.pTPV_Normal.Tipo_Oferta_SDO = 1
			cParamG.pTPV_Normal.Tipo_Precio_Oferta = 0
			cParamG.pTPV_Normal.Dto_Oferta = 0
			cParamG.pTPV_Normal.Aplicar_OfertaSDO_En_Tickets = False
			cParamG.pTPV_Normal.Usar_DirecTel_En_Comandas_SDO = False
			cParamG.pTPV_Normal.UnificarClientesSDO = False
			cParamG.pTPV_Normal.Abonos_Documentos = False
			cParamG.pTPV_Normal.Activar_Trazabilidad = False
			cParamG.pTPV_Normal.Punto_Verde_En_Compras = False
			cParamG.pTPV_Normal.Punto_Verde_En_Ventas = False
			cParamG.pTPV_Normal.PrecioCosteAlbaCompra_PorArticulo_PorAlmacen = 1
			cParamG.pTPV_Normal.PrecioCosteBeneficio_PorArticulo_PorAlmacen = 1
			cParamG.pTPV_Normal.SerieFacturacion_Por_Defecto = ""
			cParamG.pTPV_Normal.NoHacerFacturasGestion_SiFechaSistemaDiferente = True
			cParamG.pTPV_Normal.SerieCompras_Por_Defecto = ""
			cParamG.pTPV_Normal.Activar_NumerosDeSerie = False
			cParamG.pTPV_Normal.Numero_Consumiciones = 0
			cParamG.pTPV_Normal.Tipo_Impresion_Informes = 1
			cParamG.pTPV_Normal.CierreCentralizado_HoraInformes = False
			cParamG.pTPV_Normal.CierreCentralizado_ImpresionDINA4 = False
			cParamG.pTPV_Normal.CierreCentralizado_ImpresoraInformes = 0
			cParamG.pTPV_Normal.CierreCentralizado_ListarInformesPor = 1

			cParamG.pTPV_Normal.Suplementos = False
			cParamG.pTPV_Normal.Aperturas_Cajon = False
			cParamG.pTPV_Normal.Proporciones = False
			cParamG.pTPV_Normal.Margenes = False
			cParamG.pTPV_Normal.Doc_Empleado_Resumido = False
			cParamG.pTPV_Normal.Consumiciones = False
			cParamG.pTPV_Normal.Entradas_RelacionesPublicas = False
			cParamG.pTPV_Normal.Opc_Consumiciones = False
			cParamG.pTPV_Normal.Visualizar_Coste_EnVenta = True
			cParamG.pTPV_Normal.Visualizar_Beneficio_EnVenta = True
			cParamG.pTPV_Normal.Visualizar_Unidades_EnComprobacionStock = True
			cParamG.pTPV_Normal.Avisar_Salida_Handy = 0
			cParamG.pTPV_Normal.Control_Acceso_Clientes = False
			cParamG.pTPV_Normal.Plus_Productos_Servicios = False
			cParamG.pTPV_Normal.Productos_Servicios_Empleados = False
			cParamG.pTPV_Normal.Exportar_ComprobacionStock = 0
			cParamG.pTPV_Normal.Detalle_PlusTyC = False
			cParamG.pTPV_Normal.IvaAbonos = False
			cParamG.pTPV_Normal.CajaTerminales = False
			cParamG.pTPV_Normal.Activar_Idiomas_EnDocumentos = False
			cParamG.pTPV_Normal.NoVerderBonos_SinClienteAsignado = False
			cParamG.pTPV_Normal.MultiCajon = 0

			cParamG.pTPV_Normal.EntradaCiegaAlbaC = False

			cParamG.pTPV_Normal.PedirFechaEncargosPan = False
			cParamG.pTPV_Normal.Descripcion_ACuenta = "A CTA."
			cParamG.pTPV_Normal.EnPlus_HeredarColorDepar = False
			cParamG.pTPV_Normal.Traspasos = False
			cParamG.pTPV_Normal.Traspasos_Mesas = False
			cParamG.pTPV_Normal.Color_Tecla_Base = 13032164
			cParamG.pTPV_Normal.Color_Tecla_Texto = 2171169
			cParamG.pTPV_Normal.NoAbrirCaja_SiFechaSiatemaDiferente = True
			cParamG.pTPV_Normal.EmpleadosCierres = False
			cParamG.pTPV_Normal.PreguntarEnviarEmail_AlCrearCliente_Pel = False
			cParamG.pTPV_Normal.EnSeparacionDeMesas_Tpv = 0

			cParamG.pTPV_Normal.EnDivisionDeMesas_Tpv = 0

			cParamG.pTPV_Normal.ActivarReservas = 1
			cParamG.pTPV_Normal.Opciones_NumeracionInformes = 0
			cParamG.pTPV_Normal.NumeroReferenciaAnulaciones = 0

			'Parámetros de Comunicaciones
			cParamG.pTPV_Normal.Sincronizacion_Activar = False
			cParamG.pTPV_Normal.Sincronizacion_IDBaseDatos = ""
			cParamG.pTPV_Normal.Sincronizacion_IPAgenteRemoto = ""
			cParamG.pTPV_Normal.Sincronizacion_NombreMaquinaAgente = ""
			cParamG.pTPV_Normal.Sincronizacion_PuertoAgenteRemoto = 9022
			cParamG.pTPV_Normal.Sincronizacion_TokenAcceso = ""
			cParamG.pTPV_Normal.Sincronizacion_IntervaloEnvio = 0
			cParamG.pTPV_Normal.Sincronizacion_IntervaloRecepcion = 0
			cParamG.pTPV_Normal.Sincronizacion_DescripcionBD = ""


			cParamG.pTPV_Normal.NumComandaWeblink = 0
			cParamG.pTPV_Normal.ControlFiscalActivo = False
			cParamG.pTPV_Normal.ControlFiscalTipo = 0
			cParamG.pTPV_Normal.NIF_EmisorPorDefecto = ""

			' cParamDatosInformes is shared by every row, so these calls run once per general
			' parameter row on the same object.
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Tickets_Barra, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Tickets_Mesas, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Facturas_Albaranes, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Resumen_Total, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Traspaso_Hotel, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Mesas, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Facturas_Pendientes, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Invitaciones, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Propinas, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Invitaciones_Mesas, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.Menus, False)
			cParamDatosInformes.NuevoDatosInformes(SyncOptionsB.SyncOptionsBKind.FastFood, False)

			cParamG.pTPV_Normal.NuevaNumeracionInformes = cParamDatosInformes.NumeracionInformes
			cParamG.pTPV_Normal.NuevaConfigInformes = cParamConfigInformes.ConfigInformes

			cParamG.pTPV_Normal.ImporteMaximoFacturarComanda = 0

			' When a save fails with at least one column in error, one line is logged for the
			' whole record and the loop is left. The import then moves on to the next row instead
			' of returning.
			While cParamG.Grabar(False, True, True, True) = False
				For Each drColumn As DataColumn In cParamG.pTPV_Normal.GetColumnsInError
					Dim sColumna As String = drColumn.ColumnName
					WriteLog("Parametros Generales " & drFATS.CampoCodigo(1, 0) & " no generados", 2)
					Exit While
				Next drColumn
			End While

		Next dr


		Dim drParamFidelizacionGenerales As DataRow()
		drParamFidelizacionGenerales = ds.Select("C1=003")
		' Loyalty rows are read only after every general parameter row has been saved.
		For Each dr In drParamFidelizacionGenerales
			drFATS.Enlazar(dr)

			handler = _progressHandler
			If handler IsNot Nothing Then
				handler.Invoke("Importando Parametros Generales de Fidelización y Puntos" & drFATS.CampoCodigo(1, 0) & "...")
			End If

			' Field 39 switches loyalty on in general parameter record 1, whatever this row's code
			' is. If that record cannot be read, the switch is skipped silently. If it cannot be
			' saved, the import returns the exception text and the remaining rows are not
			' processed.
			If drFATS.CampoLogico(39) = True Then
				If cParamG.Leer(1) = True Then
					cParamG.pTPV_Normal.Activar_Fidelizacion = True
					If cParamG.Grabar(False, True, True, True) = False Then
						Return cParamG.CadenaExcepcion
					End If
				End If
			End If

			' The loyalty record is keyed by this row's own code, unlike the general record read
			' above.
			cParamFidelizacionGenerales.Nuevo(drFATS.CampoCodigo(1, 0))

			cParamFidelizacionGenerales.pTPV_Normal.Por_Cada_x_Euros = drFATS.CampoDecimal(82, 0)
			cParamFidelizacionGenerales.pTPV_Normal.Regalar_x_Puntos = drFATS.CampoDecimal(83, 0)
			cParamFidelizacionGenerales.pTPV_Normal.Puntos_Minimos = drFATS.CampoDecimal(104, 0)
			cParamFidelizacionGenerales.pTPV_Normal.Puntos_Extras = drFATS.CampoDecimal(105, 0)
			cParamFidelizacionGenerales.pTPV_Normal.Importe_Superior_a = drFATS.CampoDecimal(106, 0)
			' Settings with no source field start at zero or False.
			cParamFidelizacionGenerales.pTPV_Normal.DarPuntos_CompraMinima = 0
			cParamFidelizacionGenerales.pTPV_Normal.Cada_Centimo = 0
			cParamFidelizacionGenerales.pTPV_Normal.Son_XX_Puntos = 0
			cParamFidelizacionGenerales.pTPV_Normal.Emitir_Comprobante_Pago = False

			While cParamFidelizacionGenerales.Grabar(False, True, True, True) = False
				For Each drColumn As DataColumn In cParamFidelizacionGenerales.pTPV_Normal.GetColumnsInError
					Dim sColumna As String = drColumn.ColumnName
					WriteLog("Parametros de Fidelización " & drFATS.CampoCodigo(1, 0) & " no generados", 2)
					Exit While
				Next drColumn
			End While

		Next dr

		' In this method, level 1 marks headings and reminders and level 2 marks failed records.
		' The home delivery reminder is logged only when HasHomeDelivery returns True.
		If AppConfiguration.HasHomeDelivery() Then
			WriteLog("Revisar Nuevos parámetros de Servicio a Domicilio en Parámetros Generales", 1)
		End If
		WriteLog("Revisar Nuevos parámetros de Empresa en Parámetros Generales", 1)
		WriteLog("Revisar Nueva configuración de Fidelización y Puntos", 1)

		' An empty string is the success signal, and every failure path returns text.
		Return ""

	End Function

	''' <summary>
	''' Receives progress text. It is called before loading and once per imported row.
	''' </summary>
	Public Delegate Sub ProgressHandler(ByVal message As String)

	Public Enum ImportState As Integer
		Idle = 0
		Running = 1
		Finished = 2
	End Enum

End Class
