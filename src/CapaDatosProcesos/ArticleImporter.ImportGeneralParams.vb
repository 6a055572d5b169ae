' Imports the general-parameter and loyalty-points rows of a FATS table into settings and loyalty
' records, and returns an empty string on success or error text otherwise. ImportGeneralParams
' loads the table once and makes two passes over it. Each row with C1 of 001 fills a fresh
' settings record from row fields, from boolean report flags read from NumeracionInformes.txt
' under _sourcePath, and from fixed defaults, then saves it. Each row with C1 of 003 may switch
' loyalty on in the saved settings, then creates a loyalty record. One wrapper, drFATS, is rebound
' to each row in turn, and progress goes to _progressHandler when one is set.
Imports CapaUtil

Partial Public Class ArticleImporter

	''' <summary>
	''' Folder searched for NumeracionInformes.txt; the file path is this value with
	''' "\NumeracionInformes.txt" appended by plain concatenation, and ImportGeneralParams never
	''' assigns it.
	''' </summary>
	Private _sourcePath As String

	''' <summary>
	''' Returns "" when both passes finish. It returns the FATS load error text when LoadFatsTable
	''' yields Nothing, or cParamG.CadenaExcepcion when saving the loyalty switch fails. A row whose
	''' own save fails with columns in error is only logged and does not stop the import.
	''' </summary>
	Public Function ImportGeneralParams() As String

		Dim ds As DataTable = New DataTable
		Dim dr As DataRow
		' One wrapper serves every row of both passes; each Enlazar call rebinds it, so every
		' CampoX read returns data from the row bound last.
		Dim drFATS As DatarowFATS = New DatarowFATS
		Dim drFATS2 As DatarowFATS = New DatarowFATS

		' A single settings object is reused for every 001 row, then reloaded in the 003 pass to
		' switch loyalty on.
		Dim cParamG As SettingsHeaderValidator = New SettingsHeaderValidator
		Dim cParamFidelizacionGenerales As ImportSession = New ImportSession
		' cParamDatosInformes collects the report-numbering options switched off below;
		' cParamConfigInformes is never changed, so the Label stored from it is the one it has
		' when constructed.
		Dim cParamDatosInformes As SyncOptionsB = New SyncOptionsB
		Dim cParamConfigInformes As SyncOptionsA = New SyncOptionsA

		' The handler is copied to a local before the Nothing check, so a change of
		' _progressHandler between check and call cannot leave Invoke running on Nothing; the copy
		' is refreshed for each row.
		Dim handler As ProgressHandler = _progressHandler
		If handler IsNot Nothing Then
			handler.Invoke("Importando Tablas de Locales...")
		End If

		' A Nothing result stops the import before any record is saved or any log line is written.
		ds = LoadFatsTable(41, 1, 111)
		If ds Is Nothing Then
			Return "Error cargando información FATS de Parametros Generales"
		End If

		' The section header is logged only after the table loaded, so a failed load leaves no
		' section in the log.
		WriteLog("--- PARAMETROS GENERALES ---", 1)

		Dim drParamG As DataRow()
		' DataTable.Select filter: rows whose C1 matches 001 carry the general parameters, and
		' each one produces one settings record.
		drParamG = ds.Select("C1=001")
		For Each dr In drParamG
			drFATS.Enlazar(dr)

			handler = _progressHandler
			If handler IsNot Nothing Then
				handler.Invoke("Importando Parametros Generales " & drFATS.CampoCodigo(1, 0) & "...")
			End If

			' The record is keyed by the code in field 1 of the row; the same code appears in the
			' progress text and in the failure log line.
			cParamG.Nuevo(drFATS.CampoCodigo(1, 0))
			' This is the only CampoDecimal read in the method with 1 as its second argument;
			' every other decimal field passes 0.
			cParamG.SystemSettings.Tipo_Precio_Desglose_Almacen = drFATS.CampoDecimal(65, 1)

			' Tax names are fixed to IVA, not read from the row.
			cParamG.SystemSettings.Nombre_Impuesto_Largo = "IVA"
			cParamG.SystemSettings.Nombre_Impuesto_Corto = "IVA"

			' The flag file is read again for every 001 row. The indices are fixed positions in
			' the returned array, and the highest one read is 62, so the array needs at least 63
			' entries or vNum(62) throws. Positions not read here, such as 3 or 7 to 13, are
			' ignored, and options with no position are forced to False.
			Dim vNum As Boolean() = ReadReportFlags(_sourcePath + "\NumeracionInformes.txt")
			If vNum IsNot Nothing Then
				cParamG.SystemSettings.Apuntes_Caja = vNum(1)
				' Tickets_Barra takes the file flag here, but the numbering options set further
				' down switch Tickets_Barra off regardless.
				cParamG.SystemSettings.Tickets_Barra = vNum(2)
				cParamG.SystemSettings.Tickets_Mesas = False
				cParamG.SystemSettings.Facturas_Albaranes = False
				cParamG.SystemSettings.Resumen_Total = False
				cParamG.SystemSettings.InfDepar_Ventas = vNum(4)
				cParamG.SystemSettings.InfPlus_Depar_Personal = vNum(5)
				cParamG.SystemSettings.InfPlus_Depar_General = vNum(6)
				cParamG.SystemSettings.Horas = vNum(14)
				cParamG.SystemSettings.Detalle_Horas = vNum(15)
				cParamG.SystemSettings.Articulos_Horas = vNum(16)
				cParamG.SystemSettings.Seguimiento_Articulo = False
				cParamG.SystemSettings.Anulaciones = vNum(18)
				cParamG.SystemSettings.Empleados = vNum(19)
				cParamG.SystemSettings.Resumen_Diario = vNum(20)
				cParamG.SystemSettings.Total_Ventas = vNum(21)
				cParamG.SystemSettings.Arqueo_Caja = vNum(22)
				cParamG.SystemSettings.Abonos = vNum(23)
				cParamG.SystemSettings.Comisiones = vNum(24)
				cParamG.SystemSettings.Comisiones_Plus = vNum(25)
				cParamG.SystemSettings.Traspaso_Hotel = False
				cParamG.SystemSettings.Mesas = False
				cParamG.SystemSettings.Facturas_Pendientes = False
				cParamG.SystemSettings.Invitaciones = False
				cParamG.SystemSettings.Personal = vNum(30)
				cParamG.SystemSettings.Propinas = False
				cParamG.SystemSettings.Invitaciones_Mesas = False
				cParamG.SystemSettings.Menus = False
				cParamG.SystemSettings.FastFood = False
				cParamG.SystemSettings.Tickedts_Agrupados = vNum(37)
				cParamG.SystemSettings.Descuentos = vNum(38)
				cParamG.SystemSettings.Resumen_Iva = vNum(47)
				cParamG.SystemSettings.InfPlus_Empleados = vNum(48)
				cParamG.SystemSettings.Plus_Descuentos = vNum(51)
				cParamG.SystemSettings.Tickets_Empleados = vNum(53)
				cParamG.SystemSettings.InfAbc_Plus = vNum(55)
				cParamG.SystemSettings.Combinados = False
				cParamG.SystemSettings.Agrupacion_Plus = False
				cParamG.SystemSettings.Packs = False
				cParamG.SystemSettings.InfDepar_Desglosado = False
				cParamG.SystemSettings.InfPlus_Desglosados = vNum(62)
				cParamG.SystemSettings.Dias_Semana = False
				cParamG.SystemSettings.Anulaciones_Mesas = False
				cParamG.SystemSettings.Caja_Por_Conceptos = False
				cParamG.SystemSettings.Albaranes = False
				cParamG.SystemSettings.Abc_Plus = False
				cParamG.SystemSettings.ABC_PlusDepartamentos = False
				cParamG.SystemSettings.Plus_Dtos = False
				cParamG.SystemSettings.Plus_Empleados = False
				cParamG.SystemSettings.Departamento_Ventas = False
				cParamG.SystemSettings.Departamentos_Personal = False
				cParamG.SystemSettings.Departamentos_General = False
				cParamG.SystemSettings.Departamentos_Desglosado = False
				cParamG.SystemSettings.Plus_Venta = False
				cParamG.SystemSettings.Plus_Personal = False
				cParamG.SystemSettings.Plus_General = False
				cParamG.SystemSettings.Plus_Depar_Venta = False
				cParamG.SystemSettings.Plus_Depar_Personal = False
				cParamG.SystemSettings.Plus_Depar_General = False
				cParamG.SystemSettings.Plus_Desglosado = False

				' From here to the end of the branch the values match the Else branch line for
				' line, so a change to these defaults has to be made in both.
				cParamG.SystemSettings.Idioma1_Activo = True
				cParamG.SystemSettings.Idioma2_Activo = False
				cParamG.SystemSettings.Idioma3_Activo = False
				cParamG.SystemSettings.Idioma4_Activo = False
				cParamG.SystemSettings.Descripcion_Idioma1 = ""
				cParamG.SystemSettings.Descripcion_Idioma2 = ""
				cParamG.SystemSettings.Descripcion_Idioma3 = ""
				cParamG.SystemSettings.Descripcion_Idioma4 = ""
				cParamG.SystemSettings.Ruta_Bandera_Idioma1 = ""
				cParamG.SystemSettings.Ruta_Bandera_Idioma2 = ""
				cParamG.SystemSettings.Ruta_Bandera_Idioma3 = ""
				cParamG.SystemSettings.Ruta_Bandera_Idioma4 = ""
				cParamG.SystemSettings.Activar_Idioma_Venta_Carta = False

				cParamG.SystemSettings.InvitacionesMotivos = False
				cParamG.SystemSettings.InvitacionesMotivosAgrupado = False

				cParamG.SystemSettings.Departamentos_Empleados = False
				cParamG.SystemSettings.InfDepartamentos_Empleados = False

				cParamG.SystemSettings.DiferenciaPrecios = False
				cParamG.SystemSettings.Opcion_Buscador = 1

				cParamG.SystemSettings.Comisiones_Plus_Repartidores = False
				cParamG.SystemSettings.Comisiones_Repartidores = False

				cParamG.SystemSettings.Activar_Demo_Vending = False
				cParamG.SystemSettings.Activar_Demo_Jalsavelnda = False

				cParamG.SystemSettings.Diseno_Reservas_Hosteleria = ""

				cParamG.SystemSettings.LineasDetalle_CajonAutom = False

			Else
				' Reached when ReadReportFlags returns Nothing: every report option is off, and
				' the language and later defaults are the same as in the Then branch.
				cParamG.SystemSettings.Apuntes_Caja = False
				cParamG.SystemSettings.Tickets_Barra = False
				cParamG.SystemSettings.Tickets_Mesas = False
				cParamG.SystemSettings.Facturas_Albaranes = False
				cParamG.SystemSettings.Resumen_Total = False
				cParamG.SystemSettings.InfDepar_Ventas = False
				cParamG.SystemSettings.InfPlus_Depar_Personal = False
				cParamG.SystemSettings.InfPlus_Depar_General = False
				cParamG.SystemSettings.Horas = False
				cParamG.SystemSettings.Detalle_Horas = False
				cParamG.SystemSettings.Articulos_Horas = False
				cParamG.SystemSettings.Seguimiento_Articulo = False
				cParamG.SystemSettings.Anulaciones = False
				cParamG.SystemSettings.Empleados = False
				cParamG.SystemSettings.Resumen_Diario = False
				cParamG.SystemSettings.Total_Ventas = False
				cParamG.SystemSettings.Arqueo_Caja = False
				cParamG.SystemSettings.Abonos = False
				cParamG.SystemSettings.Comisiones = False
				cParamG.SystemSettings.Comisiones_Plus = False
				cParamG.SystemSettings.Traspaso_Hotel = False
				cParamG.SystemSettings.Mesas = False
				cParamG.SystemSettings.Facturas_Pendientes = False
				cParamG.SystemSettings.Invitaciones = False
				cParamG.SystemSettings.Personal = False
				cParamG.SystemSettings.Propinas = False
				cParamG.SystemSettings.Invitaciones_Mesas = False
				cParamG.SystemSettings.Menus = False
				cParamG.SystemSettings.FastFood = False
				cParamG.SystemSettings.Tickedts_Agrupados = False
				cParamG.SystemSettings.Descuentos = False
				cParamG.SystemSettings.Resumen_Iva = False
				cParamG.SystemSettings.InfPlus_Empleados = False
				cParamG.SystemSettings.Plus_Descuentos = False
				cParamG.SystemSettings.Tickets_Empleados = False
				cParamG.SystemSettings.InfAbc_Plus = False
				cParamG.SystemSettings.Combinados = False
				cParamG.SystemSettings.Agrupacion_Plus = False
				cParamG.SystemSettings.Packs = False
				cParamG.SystemSettings.InfDepar_Desglosado = False
				cParamG.SystemSettings.InfPlus_Desglosados = False
				cParamG.SystemSettings.Dias_Semana = False
				cParamG.SystemSettings.Anulaciones_Mesas = False
				cParamG.SystemSettings.Caja_Por_Conceptos = False
				cParamG.SystemSettings.Albaranes = False
				cParamG.SystemSettings.ABC_PlusDepartamentos = False
				cParamG.SystemSettings.Abc_Plus = False
				cParamG.SystemSettings.Plus_Dtos = False
				cParamG.SystemSettings.Plus_Empleados = False
				cParamG.SystemSettings.Departamento_Ventas = False
				cParamG.SystemSettings.Departamentos_Personal = False
				cParamG.SystemSettings.Departamentos_General = False
				cParamG.SystemSettings.Departamentos_Desglosado = False
				cParamG.SystemSettings.Plus_Venta = False
				cParamG.SystemSettings.Plus_Personal = False
				cParamG.SystemSettings.Plus_General = False
				cParamG.SystemSettings.Plus_Depar_Venta = False
				cParamG.SystemSettings.Plus_Depar_Personal = False
				cParamG.SystemSettings.Plus_Depar_General = False
				cParamG.SystemSettings.Plus_Desglosado = False

				cParamG.SystemSettings.Idioma1_Activo = True
				cParamG.SystemSettings.Idioma2_Activo = False
				cParamG.SystemSettings.Idioma3_Activo = False
				cParamG.SystemSettings.Idioma4_Activo = False
				cParamG.SystemSettings.Descripcion_Idioma1 = ""
				cParamG.SystemSettings.Descripcion_Idioma2 = ""
				cParamG.SystemSettings.Descripcion_Idioma3 = ""
				cParamG.SystemSettings.Descripcion_Idioma4 = ""
				cParamG.SystemSettings.Ruta_Bandera_Idioma1 = ""
				cParamG.SystemSettings.Ruta_Bandera_Idioma2 = ""
				cParamG.SystemSettings.Ruta_Bandera_Idioma3 = ""
				cParamG.SystemSettings.Ruta_Bandera_Idioma4 = ""
				cParamG.SystemSettings.Activar_Idioma_Venta_Carta = False

				cParamG.SystemSettings.InvitacionesMotivos = False
				cParamG.SystemSettings.InvitacionesMotivosAgrupado = False

				cParamG.SystemSettings.Departamentos_Empleados = False
				cParamG.SystemSettings.InfDepartamentos_Empleados = False

				cParamG.SystemSettings.DiferenciaPrecios = False
				cParamG.SystemSettings.Opcion_Buscador = 1

				cParamG.SystemSettings.Comisiones_Plus_Repartidores = False
				cParamG.SystemSettings.Comisiones_Repartidores = False

				cParamG.SystemSettings.Activar_Demo_Vending = False
				cParamG.SystemSettings.Activar_Demo_Jalsavelnda = False

				cParamG.SystemSettings.Diseno_Reservas_Hosteleria = ""

				cParamG.SystemSettings.LineasDetalle_CajonAutom = False
			End If

			' Tiempo_Apertura_Mesas_Anterior and Tiempo_Cierre_Mesas both come from field 23
			' through the same conversion, so after the import they always hold the same value.
			cParamG.SystemSettings.Tiempo_Apertura_Mesas_Anterior = drFATS.CampoMinutosaHHMM(23)
			' Printer settings take codes from fields 8, 9 and 12 of the row.
			cParamG.SystemSettings.Impresora_Informes = drFATS.CampoCodigo(8, 0)
			cParamG.SystemSettings.Impresora_Cajon = drFATS.CampoCodigo(9, 0)
			cParamG.SystemSettings.Informes_Codigo_Desc = drFATS.CampoDecimal(63, 0)
			' Hora_Informes and Act_Stock_Recibir_Comunicaciones are the only booleans this pass
			' reads from the row (fields 45 and 46); every other flag is fixed.
			cParamG.SystemSettings.Hora_Informes = drFATS.CampoLogico(45)
			cParamG.SystemSettings.Impresora_CintaControl = drFATS.CampoCodigo(12, 0)
			cParamG.SystemSettings.Usar_ParamGeneral_ParamTerminal = drFATS.CampoDecimal(64, 0)
			cParamG.SystemSettings.Numero_Cocina = 0
			' Grouping names 1 to 3 come from string fields 60 to 62.
			cParamG.SystemSettings.Agrupacion1 = drFATS.CampoString(60, 0)
			cParamG.SystemSettings.Agrupacion2 = drFATS.CampoString(61, 0)
			cParamG.SystemSettings.Agrupacion3 = drFATS.CampoString(62, 0)
			cParamG.SystemSettings.Act_Stock_Recibir_Comunicaciones = drFATS.CampoLogico(46)

			' Loyalty starts off in every settings record; the 003 pass turns it on in the record
			' with key 1 when a row's field 39 is true.
			cParamG.SystemSettings.Activar_Fidelizacion = False

			cParamG.SystemSettings.Num_Comanda_SDO = drFATS.CampoDecimal(7, 0)
			cParamG.SystemSettings.Activar_Trazabilidad = False

			' Decimal counts come from zDecimales rather than the row, so every imported record
			' gets the same precision.
			cParamG.SystemSettings.Num_Decimales_Precio_Venta = zDecimales.PrecioParaTotal
			cParamG.SystemSettings.Num_Decimales_Unidades_Venta = zDecimales.Uds
			cParamG.SystemSettings.Plu_Entregas_Cta_Encargos = 0
			cParamG.SystemSettings.Al_Cerrar_Dia_Con_Turno = 1
			cParamG.SystemSettings.Al_Cerrar_Dia_Sin_Turno = 1
			cParamG.SystemSettings.Tiempo_Cierre_Mesas = drFATS.CampoMinutosaHHMM(23)
			cParamG.SystemSettings.Digitos_Numero_Cocina = 3
			cParamG.SystemSettings.Omitir_Unid_Act_Almacen = False
			cParamG.SystemSettings.Tipo_Control_Stock = 2

			cParamG.SystemSettings.AvisarEnTpv_StockNegativo = False
			cParamG.SystemSettings.NoSumarImporteEnCaja_ValesRecibidos = False

			cParamG.SystemSettings.Facturas_Rectificativas = False
			cParamG.SystemSettings.Precio_Mitades_Fastfood = 1
			cParamG.SystemSettings.Tipo_Oferta_SDO = 1
			cParamG.SystemSettings.Tipo_Precio_Oferta = 0
			cParamG.SystemSettings.Dto_Oferta = 0
			cParamG.SystemSettings.Aplicar_OfertaSDO_En_Tickets = False
			cParamG.SystemSettings.Usar_DirecTel_En_Comandas_SDO = False
			cParamG.SystemSettings.UnificarClientesSDO = False
			cParamG.SystemSettings.Abonos_Documentos = False
			cParamG.SystemSettings.Activar_Trazabilidad = False
			cParamG.SystemSettings.Punto_Verde_En_Compras = False
			cParamG.SystemSettings.Punto_Verde_En_Ventas = False
			cParamG.SystemSettings.PrecioCosteAlbaCompra_PorArticulo_PorAlmacen = 1
			cParamG.SystemSettings.PrecioCosteBeneficio_PorArticulo_PorAlmacen = 1
			cParamG.SystemSettings.SerieFacturacion_Por_Defecto = ""
			cParamG.SystemSettings.NoHacerFacturasGestion_SiFechaSistemaDiferente = True
			cParamG.SystemSettings.SerieCompras_Por_Defecto = ""
			cParamG.SystemSettings.Activar_NumerosDeSerie = False
			cParamG.SystemSettings.Numero_Consumiciones = 0
			cParamG.SystemSettings.Tipo_Impresion_Informes = 1
			cParamG.SystemSettings.CierreCentralizado_HoraInformes = False
			cParamG.SystemSettings.CierreCentralizado_ImpresionDINA4 = False
			cParamG.SystemSettings.CierreCentralizado_ImpresoraInformes = 0
			cParamG.SystemSettings.CierreCentralizado_ListarInformesPor = 1

			cParamG.SystemSettings.Suplementos = False
			cParamG.SystemSettings.Aperturas_Cajon = False
			cParamG.SystemSettings.Proporciones = False
			cParamG.SystemSettings.Margenes = False
			cParamG.SystemSettings.Doc_Empleado_Resumido = False
			cParamG.SystemSettings.Consumiciones = False
			cParamG.SystemSettings.Entradas_RelacionesPublicas = False
			cParamG.SystemSettings.Opc_Consumiciones = False
			cParamG.SystemSettings.Visualizar_Coste_EnVenta = True
			cParamG.SystemSettings.Visualizar_Beneficio_EnVenta = True
			cParamG.SystemSettings.Visualizar_Unidades_EnComprobacionStock = True
			cParamG.SystemSettings.Avisar_Salida_Handy = 0
			cParamG.SystemSettings.Control_Acceso_Clientes = False
			cParamG.SystemSettings.Plus_Productos_Servicios = False
			cParamG.SystemSettings.Productos_Servicios_Empleados = False
			cParamG.SystemSettings.Exportar_ComprobacionStock = 0
			cParamG.SystemSettings.Detalle_PlusTyC = False
			cParamG.SystemSettings.IvaAbonos = False
			cParamG.SystemSettings.CajaTerminales = False
			cParamG.SystemSettings.Activar_Idiomas_EnDocumentos = False
			cParamG.SystemSettings.NoVerderBonos_SinClienteAsignado = False
			cParamG.SystemSettings.MultiCajon = 0

			cParamG.SystemSettings.EntradaCiegaAlbaC = False

			cParamG.SystemSettings.PedirFechaEncargosPan = False
			cParamG.SystemSettings.Descripcion_ACuenta = "A CTA."
			cParamG.SystemSettings.EnPlus_HeredarColorDepar = False
			cParamG.SystemSettings.Traspasos = False
			cParamG.SystemSettings.Traspasos_Mesas = False
			cParamG.SystemSettings.Color_Tecla_Base = 13032164
			cParamG.SystemSettings.Color_Tecla_Texto = 2171169
			cParamG.SystemSettings.NoAbrirCaja_SiFechaSiatemaDiferente = True
			cParamG.SystemSettings.EmpleadosCierres = False
			cParamG.SystemSettings.PreguntarEnviarEmail_AlCrearCliente_Pel = False
			cParamG.SystemSettings.EnSeparacionDeMesas_Tpv = 0

			cParamG.SystemSettings.EnDivisionDeMesas_Tpv = 0

			cParamG.SystemSettings.ActivarReservas = 1
			cParamG.SystemSettings.Opciones_NumeracionInformes = 0
			cParamG.SystemSettings.NumeroReferenciaAnulaciones = 0

			'Parámetros de Comunicaciones
			cParamG.SystemSettings.Sincronizacion_Activar = False
			cParamG.SystemSettings.Sincronizacion_IDBaseDatos = ""
			cParamG.SystemSettings.Sincronizacion_IPAgenteRemoto = ""
			cParamG.SystemSettings.Sincronizacion_NombreMaquinaAgente = ""
			cParamG.SystemSettings.Sincronizacion_PuertoAgenteRemoto = 9022
			cParamG.SystemSettings.Sincronizacion_TokenAcceso = ""
			cParamG.SystemSettings.Sincronizacion_IntervaloEnvio = 0
			cParamG.SystemSettings.Sincronizacion_IntervaloRecepcion = 0
			cParamG.SystemSettings.Sincronizacion_DescripcionBD = ""


			cParamG.SystemSettings.NumComandaWeblink = 0
			cParamG.SystemSettings.ControlFiscalActivo = False
			cParamG.SystemSettings.ControlFiscalTipo = 0
			cParamG.SystemSettings.NIF_EmisorPorDefecto = ""

			' These numbering options mirror settings forced off above. cParamDatosInformes is
			' shared across rows, so each row applies the same options again before its Label is
			' read into NuevaNumeracionInformes.
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Tickets_Barra, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Tickets_Mesas, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Facturas_Albaranes, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Resumen_Total, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Traspaso_Hotel, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Mesas, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Facturas_Pendientes, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Invitaciones, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Propinas, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Invitaciones_Mesas, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.Menus, False)
			cParamDatosInformes.SetOption(SyncOptionsB.SyncOptionsBKind.FastFood, False)

			cParamG.SystemSettings.NuevaNumeracionInformes = cParamDatosInformes.Label
			cParamG.SystemSettings.NuevaConfigInformes = cParamConfigInformes.Label

			cParamG.SystemSettings.ImporteMaximoFacturarComanda = 0

			' When a save fails and a column is flagged in error, one failure line is logged with
			' 2 as the second argument and the loop is left. That row is skipped and the import
			' goes on with the next one; the column name itself is not logged.
			While cParamG.Grabar(False, True, True, True) = False
				For Each drColumn As DataColumn In cParamG.SystemSettings.GetColumnsInError
					Dim sColumna As String = drColumn.ColumnName
					WriteLog("Parametros Generales " & drFATS.CampoCodigo(1, 0) & " no generados", 2)
					Exit While
				Next drColumn
			End While

		Next dr


		Dim drParamFidelizacionGenerales As DataRow()
		' Rows whose C1 matches 003 carry the loyalty and points parameters; each creates one
		' record in cParamFidelizacionGenerales.
		drParamFidelizacionGenerales = ds.Select("C1=003")
		For Each dr In drParamFidelizacionGenerales
			drFATS.Enlazar(dr)

			handler = _progressHandler
			If handler IsNot Nothing Then
				handler.Invoke("Importando Parametros Generales de Fidelización y Puntos" & drFATS.CampoCodigo(1, 0) & "...")
			End If

			' Field 39 true switches loyalty on in the settings already saved, by reading the
			' record with key 1 back into cParamG. If Leer fails, the switch is skipped with no
			' log line. If the save fails, the whole import returns CadenaExcepcion, and records
			' saved earlier stay saved.
			If drFATS.CampoLogico(39) = True Then
				If cParamG.Leer(1) = True Then
					cParamG.SystemSettings.Activar_Fidelizacion = True
					If cParamG.Grabar(False, True, True, True) = False Then
						Return cParamG.CadenaExcepcion
					End If
				End If
			End If

			' The loyalty record is keyed by the row's field-1 code. The points rules come from
			' decimal fields 82, 83 and 104 to 106; the remaining rules start at zero or False.
			cParamFidelizacionGenerales.Nuevo(drFATS.CampoCodigo(1, 0))

			cParamFidelizacionGenerales.Fila.Por_Cada_x_Euros = drFATS.CampoDecimal(82, 0)
			cParamFidelizacionGenerales.Fila.Regalar_x_Puntos = drFATS.CampoDecimal(83, 0)
			cParamFidelizacionGenerales.Fila.Puntos_Minimos = drFATS.CampoDecimal(104, 0)
			cParamFidelizacionGenerales.Fila.Puntos_Extras = drFATS.CampoDecimal(105, 0)
			cParamFidelizacionGenerales.Fila.Importe_Superior_a = drFATS.CampoDecimal(106, 0)
			cParamFidelizacionGenerales.Fila.DarPuntos_CompraMinima = 0
			cParamFidelizacionGenerales.Fila.Cada_Centimo = 0
			cParamFidelizacionGenerales.Fila.Son_XX_Puntos = 0
			cParamFidelizacionGenerales.Fila.Emitir_Comprobante_Pago = False

			' Same save pattern as the settings pass: a failure with a column in error is logged
			' once, and the row is skipped.
			While cParamFidelizacionGenerales.Grabar(False, True, True, True) = False
				For Each drColumn As DataColumn In cParamFidelizacionGenerales.Fila.GetColumnsInError
					Dim sColumna As String = drColumn.ColumnName
					WriteLog("Parametros de Fidelización " & drFATS.CampoCodigo(1, 0) & " no generados", 2)
					Exit While
				Next drColumn
			End While

		Next dr

		' The home-delivery reminder is logged only when the configuration has home delivery; the
		' other two reminders are always logged once both passes finish.
		If AppConfiguration.HasHomeDelivery() Then
			WriteLog("Revisar Nuevos parámetros de Servicio a Domicilio en Parámetros Generales", 1)
		End If
		WriteLog("Revisar Nuevos parámetros de Empresa en Parámetros Generales", 1)
		WriteLog("Revisar Nueva configuración de Fidelización y Puntos", 1)

		' The empty string is the success result; the only other results are the two error texts
		' returned above.
		Return ""

	End Function

	''' <summary>
	''' Progress callback: ImportGeneralParams calls it once before loading, then once per row of
	''' each pass with a text that includes the row's code.
	''' </summary>
	Public Delegate Sub ProgressHandler(ByVal message As String)

	Public Enum ImportState As Integer
		Idle = 0
		Running = 1
		Finished = 2
	End Enum

End Class
