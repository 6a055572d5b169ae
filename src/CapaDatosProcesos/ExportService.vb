' Produces export files and sales summaries from the database, driven by an export template stored
' in Config_Export with its column lines in Config_Export_Lineas. Generar walks each template row
' with the given code and creates its target folder. For each flag set on the row, it writes files
' through Exportar: master tables once, stamped with today's date, and delivery notes, invoices
' and stock adjustments once per day of the requested range. Invoices go through ExportarFacturas,
' which writes the header section and then the line and due-date sections joined to their header.
' Each export step returns an empty string on success or an error text, and the first error ends
' the run. BuildExportData is independent: it reads six grouped document tables for a terminal and
' date range and folds their units into one row per article code, returned inside a
' DetailedSalesExport.
Imports CapaUtil
Imports CapaDatos
Imports Traducs.Traducs

Imports System.Data.SqlClient
Imports System.IO

Partial Public Class ExportService

	''' <summary>
	''' Raised with a translated status text when Generar starts and again just before each
	''' section's rows are read. RaiseEvent runs the handlers synchronously, on the thread doing the
	''' export.
	''' </summary>
	Public Event Progress As ProgressHandler

	''' <summary>
	''' Handler signature for Progress: it receives only the message text, with no count or
	''' percentage.
	''' </summary>
	Public Delegate Sub ProgressHandler(ByVal mensaje As String)

#Region "GENERACION DE ARCHIVOS DE EXPORTACION"

	''' <summary>
	''' Genera archivos de exportacion para la plantilla pasada por parametro 
	''' </summary>
	''' <returns>Vacio si OK o Texto del Mensaje de Error en su Caso </returns>
	Private Function Generar(ByVal CodigoPlantilla As Decimal, ByVal FechaInicio As Date, ByVal FechaFin As Date) As String
		Dim aDts As New DataTable
		Dim vdv As String
		' Template header rows. One code can match several rows, and each is exported in turn with
		' its own folder, prefix, separator and format.
		Dim dsConfig As New DsConfigExport.Config_ExportDataTable
		' Column definitions of every section of the template. Exportar picks from these the lines
		' whose Tabla equals a section number.
		Dim dtLineas As New DsConfigExport.Config_Export_LineasDataTable
		Dim drConfig As DsConfigExport.Config_ExportRow
		Dim taConfig As New zTableAdapter
		Dim taLineas As New zTableAdapter
		Dim sFlt As String
		Dim sFechaFlt As String
		Dim dFechaActual As Date
		Dim dFechaFor As Date

		RaiseEvent Progress(Traduc(6852))

		' Both reads filter only by the template code. A code with no rows leaves the loop below
		' empty, so the method returns an empty string, the same value as success.
		taConfig.Fill(dsConfig, "*", "Config_Export", "Codigo=" & CodigoPlantilla, "", False, True, "")
		taLineas.Fill(dtLineas, "*", "Config_Export_Lineas", "Codigo=" & CodigoPlantilla, "", False, True, "")

		For Each drConfig In dsConfig.Select

			' An empty separator falls back to a pipe, so text files always have a delimiter. The
			' separator has no effect on XML output.
			Dim sep_txt As String = drConfig.CaracterSeparadorTXT
			If String.IsNullOrEmpty(sep_txt) Then
				sep_txt = "|"
			End If
			Dim oInfoDir As DirectoryInfo
			oInfoDir = New DirectoryInfo(drConfig.Ruta)
			' The folder is created on demand. If that fails, the message is returned before any
			' file of this row is written, but files from earlier template rows stay on disk.
			Try
				If Not oInfoDir.Exists Then
					oInfoDir.Create()
				End If
			Catch ex As Exception
				Return "ErrorAL generar Directorio de destino de la exportacion:" & ex.Message
			End Try

			' Master tables are exported whole, with an empty filter and no key columns. Their
			' file is stamped with today's date, not with the requested range.
			If drConfig.Clientes Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion("Clientes", dtLineas, "Clientes", 201, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				' Any non-empty result stops the run at once and is returned, so later sections
				' and later template rows are not exported.
				If vdv.Length > 0 Then Return vdv
			End If
			' Separate SDO customers are exported only on an SDO installation that keeps them
			' apart from ordinary customers, and only when the template asks for them.
			If AppConfiguration.ComprobarEsSDO() AndAlso Not AppState.GeneralParams.UnificarClientesSDO AndAlso drConfig.ClientesSDO Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion("Clientes SDO", dtLineas, "Clientes_SDO", 202, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				If vdv.Length > 0 Then Return vdv
			End If
			If drConfig.Articulos Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion("Artículos", dtLineas, "Articulos", 203, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				If vdv.Length > 0 Then Return vdv
			End If
			'Albaranes Compra
			If drConfig.Albaranes_Compra Then
				' The same key list is both the ORDER BY and the leading columns of the file, so
				' each file starts with the document keys. The trailing comma yields an empty
				' entry that Exportar drops.
				sFlt = "Serie_Albaran,Codigo,"
				Dim sFlt2 As String = "Serie_Albaran,Codigo,Linea,"
				'bucle de cada día en el rango
				dFechaActual = FechaInicio
				dFechaFor = FechaFin
				' The range is walked one day at a time with both ends included, writing a header
				' file and a line file per day: three days give up to six files. The comparison
				' uses the full DateTime, so an end time earlier than the start time on the same
				' date gives no iteration.
				While dFechaActual <= dFechaFor
					' Headers are selected by their Fecha_Albaran and lines by their own Fecha
					' column, so a line is exported on its own date rather than its header's.
					sFechaFlt = zSQL.FechaIgual("Fecha_Albaran", dFechaActual)
					'Capturo Sentencia SQL de Exportacion
					vdv = SentenciaExportacion(Traduc(6865), dtLineas, "AlbaranesC_Cabecera", 70, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, dFechaActual, sFechaFlt, 0, sFlt, sep_txt, sFlt)
					If vdv.Length > 0 Then Return vdv

					sFechaFlt = zSQL.FechaIgual("Fecha", dFechaActual)
					'Capturo Sentencia SQL de Exportacion
					vdv = SentenciaExportacion(Traduc(6866), dtLineas, "AlbaranesC_Lineas", 71, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, dFechaActual, sFechaFlt, 0, sFlt2, sep_txt, sFlt2)
					If vdv.Length > 0 Then Return vdv
					dFechaActual = dFechaActual.AddDays(1)
				End While
			End If
			'Albaranes Venta
			If drConfig.Albaranes_Venta Then
				' Sales delivery notes use sections 90 and 91, keyed by series and number, in the
				' same day-by-day pattern as the purchase ones.
				sFlt = "Serie,Num_Albaran,"
				Dim sFlt2 As String = "Serie,Num_Albaran,Linea,"
				'bucle de cada día en el rango
				dFechaActual = FechaInicio
				dFechaFor = FechaFin
				While dFechaActual <= dFechaFor
					sFechaFlt = zSQL.FechaIgual("Fecha_Albaran", dFechaActual)
					'Capturo Sentencia SQL de Exportacion
					vdv = SentenciaExportacion(Traduc(6865), dtLineas, "AlbaranesVenta_Cabecera", 90, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, dFechaActual, sFechaFlt, 0, sFlt, sep_txt, sFlt)
					If vdv.Length > 0 Then Return vdv

					sFechaFlt = zSQL.FechaIgual("Fecha", dFechaActual)
					'Capturo Sentencia SQL de Exportacion
					vdv = SentenciaExportacion(Traduc(6866), dtLineas, "AlbaranesVenta_Lineas", 91, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, dFechaActual, sFechaFlt, 0, sFlt2, sep_txt, sFlt2)
					If vdv.Length > 0 Then Return vdv
					dFechaActual = dFechaActual.AddDays(1)
				End While
			End If

			If drConfig.Facturas_Venta Then
				sFlt = "Serie,Num_Factura,"
				dFechaActual = FechaInicio
				dFechaFor = FechaFin
				While dFechaActual <= dFechaFor
					' Sales invoices are chosen by Fecha_Factura. ExportarFacturas also writes
					' their lines and due dates for the same day, so each day gives up to three
					' files.
					sFechaFlt = zSQL.FechaIgual("Fecha_Factura", dFechaActual)
					'Capturo Sentencia SQL de Exportacion
					vdv = SentenciaExportacionFacturas(dtLineas, "FacturasVenta_Cabecera", drConfig.Prefijo, oInfoDir, CInt(drConfig.TipoExport), dFechaActual, sFechaFlt, sFlt, sep_txt, sFlt)
					If vdv.Length > 0 Then Return vdv
					dFechaActual = dFechaActual.AddDays(1)
				End While
			End If

			If drConfig.Facturas_Compra Then
				sFlt = "Serie,N_FRA,"
				dFechaActual = FechaInicio
				dFechaFor = FechaFin
				While dFechaActual <= dFechaFor
					' Purchase invoices are chosen by Fecha_Recepcion and keyed by series and
					' N_FRA, with the same per-day output as sales invoices.
					sFechaFlt = zSQL.FechaIgual("Fecha_Recepcion", dFechaActual)
					'Capturo Sentencia SQL de Exportacion
					vdv = SentenciaExportacionFacturasC(dtLineas, "FacturasC_Cabecera", drConfig.Prefijo, oInfoDir, CInt(drConfig.TipoExport), dFechaActual, sFechaFlt, sFlt, sep_txt, sFlt)
					If vdv.Length > 0 Then Return vdv
					dFechaActual = dFechaActual.AddDays(1)
				End While
			End If

			If drConfig.Proveedores Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion(Traduc(266), dtLineas, "Proveedores", 205, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				If vdv.Length > 0 Then Return vdv
			End If
			If drConfig.Departamentos Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion(Traduc(242), dtLineas, "Departamentos", 206, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				If vdv.Length > 0 Then Return vdv
			End If
			If drConfig.Familias Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion(Traduc(245), dtLineas, "Familias", 207, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				If vdv.Length > 0 Then Return vdv
			End If
			If drConfig.Subfamilias Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion(Traduc(269), dtLineas, "SubFamilias", 208, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				If vdv.Length > 0 Then Return vdv
			End If
			If drConfig.Regularizaciones Then
				'bucle de cada día en el rango
				dFechaActual = FechaInicio
				dFechaFor = FechaFin
				While dFechaActual <= dFechaFor
					'Capturo Sentencia SQL de Exportacion
					sFechaFlt = zSQL.FechaIgual("Fecha", dFechaActual)
					' Adjustment lines and sub-lines are both filtered on their own Fecha column.
					' Their keys have no trailing comma, which Exportar handles in the same way.
					vdv = SentenciaExportacion(Traduc(567), dtLineas, "Regularizaciones_Lineas", 220, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, dFechaActual, sFechaFlt, 0, "Fecha,Linea", sep_txt, "Fecha,Linea")
					If vdv.Length > 0 Then Return vdv
					vdv = SentenciaExportacion(Traduc(567), dtLineas, "Regularizaciones_Sublineas", 221, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, dFechaActual, sFechaFlt, 0, "Fecha,Linea,Sublinea", sep_txt, "Fecha,Linea,Sublinea")
					If vdv.Length > 0 Then Return vdv
					dFechaActual = dFechaActual.AddDays(1)
				End While
			End If
			If drConfig.Codigos_Alternativos Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion(Traduc(240), dtLineas, "Articulos_Alternativos", 209, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				If vdv.Length > 0 Then Return vdv
			End If
			If drConfig.Puntos Then
				'Capturo Sentencia SQL de Exportacion
				vdv = SentenciaExportacion(Traduc(267), dtLineas, "Puntos_Clientes", 210, drConfig.Prefijo, oInfoDir, drConfig.TipoExport, Today, "", 0, "", sep_txt, "")
				If vdv.Length > 0 Then Return vdv
			End If
		Next

		' Empty means every enabled section of every template row was either written or skipped
		' for lack of columns.
		Return ""
	End Function

	''' <summary>
	''' Writes one section of the template (its lines with Tabla = Seccion: the columns, in line order,
	''' after the key columns ClavesSelect) for the rows of Tabla that Filtro selects, into
	''' Prefijo + Tabla + "_" + yyyyMMdd of Fecha: XML for TipoExport 1, otherwise text with the
	''' column names on the first line and the fields separated by Separador. Nivel is the callers'
	''' section level (0: the table itself).
	''' </summary>
	''' <returns>Empty, or the message of the failed read or write.</returns>
	Private Function SentenciaExportacion(Descripcion As String, Lineas As DsConfigExport.Config_Export_LineasDataTable, Tabla As String, Seccion As Decimal, Prefijo As String,
										 Destino As DirectoryInfo, TipoExport As Decimal, Fecha As Date, Filtro As String, Nivel As Integer, Orden As String, Separador As String, ClavesSelect As String) As String
		' Origen and Tabla are the same here, so the query reads a single table and every column
		' is qualified with that table's name.
		Return Exportar(Descripcion, Lineas, Tabla, Tabla, Seccion, Prefijo, Destino, TipoExport, Fecha, Filtro, Orden, Separador, ClavesSelect)
	End Function

	''' <summary>
	''' The sales invoices of the day (their headers: section 80) with their lines (81) and due dates
	''' (82), the lines and due dates read through their invoice's date.
	''' </summary>
	Private Function SentenciaExportacionFacturas(Lineas As DsConfigExport.Config_Export_LineasDataTable, Tabla As String, Prefijo As String, Destino As DirectoryInfo,
												  TipoExport As Integer, Fecha As Date, Filtro As String, Orden As String, Separador As String, ClavesSelect As String) As String
		' Num_Factura, together with Serie, links each sales detail table to its header.
		Return ExportarFacturas(Lineas, Tabla, "FacturasVenta_Lineas", "FacturasVenta_Vto", "Num_Factura", 80, Prefijo, Destino, TipoExport, Fecha, Filtro, Orden, Separador, ClavesSelect)
	End Function

	''' <summary>
	''' The purchase invoices received on the day (headers: section 60) with their lines (61) and
	''' due dates (62).
	''' </summary>
	Private Function SentenciaExportacionFacturasC(Lineas As DsConfigExport.Config_Export_LineasDataTable, Tabla As String, Prefijo As String, Destino As DirectoryInfo,
												   TipoExport As Integer, Fecha As Date, Filtro As String, Orden As String, Separador As String, ClavesSelect As String) As String
		' Purchase invoice details are linked to their header by Serie and N_FRA.
		Return ExportarFacturas(Lineas, Tabla, "FacturasC_Lineas", "FacturasC_Vtos", "N_FRA", 60, Prefijo, Destino, TipoExport, Fecha, Filtro, Orden, Separador, ClavesSelect)
	End Function

	''' <summary>
	''' Writes an invoice header section, then the two detail sections Seccion + 1 (lines) and
	''' Seccion + 2 (due dates), stopping at the first error. Each detail is read through an inner
	''' join to the header, so only details of headers that pass the day's filter are written. The
	''' caller's Orden and ClavesSelect apply to the header only; the details use their own
	''' qualified keys.
	''' </summary>
	Private Function ExportarFacturas(Lineas As DsConfigExport.Config_Export_LineasDataTable, Cabecera As String, TablaLineas As String, TablaVtos As String, Numero As String, Seccion As Decimal,
									  Prefijo As String, Destino As DirectoryInfo, TipoExport As Decimal, Fecha As Date, Filtro As String, Orden As String, Separador As String, ClavesSelect As String) As String
		' The header uses the caller's filter unchanged, since it names a header column directly.
		Dim Resultado As String = Exportar(Traduc(6865), Lineas, Cabecera, Cabecera, Seccion, Prefijo, Destino, TipoExport, Fecha, Filtro, Orden, Separador, ClavesSelect)
		If Resultado.Length > 0 Then Return Resultado
		For Each Detalle As Tuple(Of String, Decimal) In {Tuple.Create(TablaLineas, Seccion + 1), Tuple.Create(TablaVtos, Seccion + 2)}
			' For sales lines this gives: FacturasVenta_Lineas INNER JOIN FacturasVenta_Cabecera
			' ON FacturasVenta_Lineas.Serie = FacturasVenta_Cabecera.Serie AND
			' FacturasVenta_Lineas.Num_Factura = FacturasVenta_Cabecera.Num_Factura.
			Dim Origen As String = String.Format("{0} INNER JOIN {1} ON {0}.Serie = {1}.Serie AND {0}.{2} = {1}.{2}", Detalle.Item1, Cabecera, Numero)
			' These keys are already qualified with the detail table, so Exportar keeps them as
			' given instead of prefixing them again. They serve as both the sort order and the
			' leading columns.
			Dim Claves As String = String.Format("{0}.Serie,{0}.{1},", Detalle.Item1, Numero)
			' Every Fecha_ in the filter is prefixed with the header table name, so the day test
			' reads the header's date column, not a bare name that could match both joined tables.
			' The file is named after the detail table, because Tabla is Detalle.Item1 while the
			' query reads Origen.
			Resultado = Exportar(Traduc(6866), Lineas, Origen, Detalle.Item1, Detalle.Item2, Prefijo, Destino, TipoExport, Fecha, Filtro.Replace("Fecha_", Cabecera & ".Fecha_"), Claves, Separador, Claves)
			If Resultado.Length > 0 Then Return Resultado
		Next
		Return ""
	End Function

	''' <summary>
	''' Reads one section into a DataTable named Tabla and writes it to a file in Destino, returning
	''' an empty string or an error text. Origen is the FROM clause and may be a join. Tabla
	''' qualifies bare column names and names both the DataTable and the file. The select list holds
	''' the key columns first, then each template line of the section.
	''' </summary>
	Private Function Exportar(Descripcion As String, Lineas As DsConfigExport.Config_Export_LineasDataTable, Origen As String, Tabla As String, Seccion As Decimal, Prefijo As String,
							  Destino As DirectoryInfo, TipoExport As Decimal, Fecha As Date, Filtro As String, Orden As String, Separador As String, ClavesSelect As String) As String
		Dim Campos As New List(Of String)
		' Keys without a dot are qualified with Tabla, and blank entries are dropped. Example:
		' Tabla AlbaranesC_Cabecera with keys "Serie,Codigo," gives AlbaranesC_Cabecera.Serie and
		' AlbaranesC_Cabecera.Codigo.
		For Each Clave As String In ClavesSelect.Split(","c)
			If Clave.Trim.Length > 0 Then Campos.Add(If(Clave.Contains("."), Clave.Trim, Tabla & "." & Clave.Trim))
		Next
		' Only template lines whose Tabla equals this section number are used. They are taken in
		' Linea order, which fixes the column order of the file.
		For Each Linea As DsConfigExport.Config_Export_LineasRow In Lineas.Select(String.Format("Tabla = {0}", Seccion), "Linea")
			' A line without a Campo is skipped rather than producing an empty column.
			If Linea.IsCampoNull OrElse Linea.Campo.Trim.Length = 0 Then Continue For
			' The output column takes Nombre when set, else the field name itself; the brackets
			' keep names with spaces valid in SQL Server. Example: Campo Total with an empty
			' Nombre gives FacturasVenta_Cabecera.Total AS [Total].
			Dim Nombre As String = If(Linea.IsNombreNull OrElse Linea.Nombre.Trim.Length = 0, Linea.Campo.Trim, Linea.Nombre.Trim)
			Campos.Add(String.Format("{0}.{1} AS [{2}]", Tabla, Linea.Campo.Trim, Nombre))
		Next
		' A section the template has no columns for is not exported.
		If Campos.Count = ClavesSelect.Split(","c).Count(Function(c) c.Trim.Length > 0) Then Return ""

		' Progress is raised only for sections that are actually read.
		RaiseEvent Progress(Descripcion)
		Dim Datos As New DataTable(Tabla)
		Dim Ta As New zTableAdapter
		' The sort list is rebuilt from Orden with the same qualification rule as the keys, so
		' bare sort columns are read from Tabla. Filtro is passed unchanged and is empty for
		' whole-table exports.
		Ta.Fill(Datos, String.Join(", ", Campos), Origen, Filtro, String.Join(",", Orden.Split(","c).Where(Function(c) c.Trim.Length > 0).Select(Function(c) If(c.Contains("."), c.Trim, Tabla & "." & c.Trim))), True, True, "")
		' Read errors come back through the adapter's ErrorDescripcion, not as an exception. A
		' non-empty value returns before any file is created for this section.
		If Ta.ErrorDescripcion.Length > 0 Then Return Ta.ErrorDescripcion

		' The name is Prefijo, Tabla, an underscore and Fecha as eight yyyyMMdd digits, with .xml
		' for TipoExport 1 and .txt for any other value. Example: prefix EXP_ and table
		' Proveedores give EXP_Proveedores_ plus the date digits and .txt.
		Dim Fichero As String = Path.Combine(Destino.FullName, String.Format("{0}{1}_{2:yyyyMMdd}.{3}", Prefijo, Tabla, Fecha, If(TipoExport = 1, "xml", "txt")))
		Try
			If TipoExport = 1 Then
				' The schema is written inline with the data, so a reader can rebuild the column
				' types.
				Datos.WriteXml(Fichero, XmlWriteMode.WriteSchema)
			Else
				' Append is False, so a rerun for the same day replaces that day's file.
				' Encoding.UTF8 also writes a byte-order mark at the start.
				Using Escritor As New StreamWriter(Fichero, False, System.Text.Encoding.UTF8)
					' The first line holds the column names, which are the aliases chosen above,
					' joined by the separator.
					Escritor.WriteLine(String.Join(Separador, Datos.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
					For Each Fila As DataRow In Datos.Rows
						' Nulls become empty fields and other values use the invariant culture, so
						' 12.5 is written with a dot whatever the machine's regional settings.
						Escritor.WriteLine(String.Join(Separador, Fila.ItemArray.Select(Function(v) If(IsDBNull(v), "", Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))))
					Next
				End Using
			End If
		Catch ex As Exception
			' The error text gives the section description and the full file path before the
			' exception message.
			Return String.Format("{0} {1}: {2}", Descripcion, Fichero, ex.Message)
		End Try
		Return ""
	End Function

	''' <summary>
	''' The filter of a breakdown table (Prefijo is its name and a dot): terminals TermIni to TermFin
	''' and dates FechaIni to FechaFin, both ends included.
	''' </summary>
	Private Function FiltroDesglose(Prefijo As String, TermIni As Integer, TermFin As Integer, FechaIni As Date, FechaFin As Date) As String
		' Example: "Documentos_Menus." with terminals 1 to 5 gives Documentos_Menus.Terminal >= 1
		' AND Documentos_Menus.Terminal <= 5 AND the zSQL.FechaEntre condition on
		' Documentos_Menus.Fecha. The prefix must end in its dot, since it is glued directly to
		' the column names.
		Return String.Format("{0}Terminal >= {1} AND {0}Terminal <= {2} AND {3}", Prefijo, TermIni, TermFin, zSQL.FechaEntre(Prefijo & "Fecha", FechaIni, FechaFin))
	End Function

	''' <summary>
	''' Modulo que carga en datatable un conjunto de Articulos desgloseados según relación de uso de auxiliares.
	''' Las agrupaciones de artículos se hacen SIEMPRE por la añadidura del código de auxiliar, por lo que
	''' el resultado final contendrá al final SIEMPRE por cada grupo de artículos con posible auxiliar añadido,
	''' únicamente las unidades totales vendidas por dicho grupo, sin importar que auxiliar ha ido añadido cada vez
	''' </summary>
	Public Function BuildExportData(ByVal CodigoPlantilla As Decimal, ByVal FechaInicio As Date, ByVal FechaFin As Date, ByVal oBD As SessionContext) As DetailedSalesExport

		Dim dtConfig As New DsConfigExport.Config_ExportDataTable
		Dim drConfig As DsConfigExport.Config_ExportRow


		Dim sFlt As String

		Dim iConta2 As Integer
		Dim nUnidades As Decimal
		Dim arrCodArticulo() As Decimal
		Dim arrDescripcionArti() As String
		Dim bYaExistia As Boolean
		Dim bYaEnLista As Boolean

		Dim clave As Decimal
		Const menos1 As Decimal = -1

		Dim nTermIni As Integer
		Dim nTermFin As Integer

		Dim sGroupBy As String

		' The template is read with a SQL parameter, and a failed read yields ErrorBD. Every later
		' problem also returns a DetailedSalesExport of a specific kind rather than throwing.
		If Not oBD.FillTable(dtConfig, "*", "Config_Export", "Codigo=@CodigoPlantilla", _
												New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@CodigoPlantilla", CodigoPlantilla)}, "", False, True, "") Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.ErrorBD)

		' Only the first template row is used. No rows, or a row whose SubLineas_Documentos flag
		' is off, yields SinDatos.
		If dtConfig Is Nothing OrElse dtConfig.Select.Length <= 0 Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.SinDatos)
		drConfig = dtConfig.Select.First
		If drConfig.SubLineas_Documentos = False Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.SinDatos)

		' Terminal bounds come from the template, not from the caller, and are converted to
		' integers before the range checks.
		nTermIni = CInt(drConfig.Term_ini)
		nTermFin = CInt(drConfig.Term_fin)

		' Fecha Inicio
		If FechaInicio < zSQL.FechaMinima OrElse FechaInicio > zSQL.FechaMaxima Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.Error_fecha_inicio)
		' Fecha Final
		If FechaFin < zSQL.FechaMinima OrElse FechaFin > zSQL.FechaMaxima Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.Error_fecha_fin)
		'Rango de fechas
		If FechaInicio > FechaFin Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.Error_rangos)

		' Both terminals must lie within 1 to 99999 and the start may not exceed the end; the
		' dates were checked just above against zSQL's limits and their order.
		If nTermIni < 1 OrElse nTermIni > 99999 Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.Error_terminal_inicio)
		If nTermFin < 1 OrElse nTermFin > 99999 Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.Error_terminal_fin)
		If nTermIni > nTermFin Then Return New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.Error_rangos_terminal)

		' The result table holds one row per article code with its description and total units.
		' The six tables below hold the grouped source rows.
		Dim dtArticulosDesglosadosEXPORT As New DsConfigExport.DtArticulosDesglosadosDataTable
		Dim dtLineas As New DsInformesDos.DtDesgloseLineasDataTable
		Dim dtMenus As New DsInformesDos.DtDesgloseVariosDataTable
		Dim dtFastFood As New DsInformesDos.DtDesgloseVariosDataTable
		Dim dtTratamientos As New DsInformesDos.DtDesgloseVariosDataTable
		Dim dtSuplementosEXTRA As New DsInformesDos.DtDesgloseVariosDataTable
		Dim dtPacks As New DsInformesDos.DtDesgloseVariosDataTable

		Dim nRegistros As Decimal = 0

		Dim sCampos As String = ""
		Dim sFrom As String = ""

		' ------------------------------------------------------------------------------------------
		' LINEAS // LINEAS // LINEAS // LINEAS // LINEAS
		' ------------------------------------------------------------------------------------------

		sCampos = "Documentos_Lineas.PLU, " & _
							"Documentos_Lineas.PLU_Aux_Combinado, " & _
							"Documentos_Lineas.Tipo_De_Auxiliar, " & _
							"SUM(Documentos_Lineas.Unidades) AS Unidades, " & _
							"SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, " & _
							"SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, " & _
							"SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto, " & _
							" Articulos.Descripcion, " & _
							"Documentos_Lineas.Descripcion_Base, " & _
							"Documentos_Lineas.Descripcion_Auxiliar, " & _
							"Documentos_Lineas.Tipo_Desglose"

		' The outer join keeps lines whose PLU has no article; for those lines
		' Articulos.Descripcion comes back null.
		sFrom = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"

		' Grouping by descriptions and breakdown type as well as by codes means one PLU can yield
		' several rows. The passes below merge them by PLU.
		sGroupBy = "Documentos_Lineas.PLU, " & _
							 "Documentos_Lineas.PLU_Aux_Combinado, " & _
							 "Documentos_Lineas.Tipo_De_Auxiliar, " & _
							 "Articulos.Descripcion, " & _
							 "Documentos_Lineas.Descripcion_Base, " & _
							 "Documentos_Lineas.Descripcion_Auxiliar, " & _
							 "Documentos_Lineas.Tipo_Desglose"

		sFlt = FiltroDesglose("Documentos_Lineas.", nTermIni, nTermFin, FechaInicio, FechaFin)

		' Each query is ordered by PLU. The capture loops below depend on that order, since they
		' treat an article as new only when PLU differs from the last captured one.
		If Not oBD.FillTable(dtLineas, sCampos, sFrom, sFlt, New List(Of SqlParameter), "PLU", False, True, sGroupBy) Then BuildExportData = New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.ErrorBD) : Exit Function

		' ------------------------------------------------------------------------------------------
		' Menus
		' ------------------------------------------------------------------------------------------

		sCampos = "Documentos_Menus.PLU, " & _
							"Documentos_Menus.Descripcion, " & _
							"SUM(Documentos_Menus.Unidades) AS Unidades, " & _
							"SUM(Documentos_Menus.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		sFrom = "Documentos_Menus"

		sGroupBy = "Documentos_Menus.PLU, Documentos_Menus.Descripcion"

		sFlt = FiltroDesglose("Documentos_Menus.", nTermIni, nTermFin, FechaInicio, FechaFin)

		If Not oBD.FillTable(dtMenus, sCampos, sFrom, sFlt, New List(Of SqlParameter), "PLU", False, True, sGroupBy) Then BuildExportData = New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.ErrorBD) : Exit Function

		' ------------------------------------------------------------------------------------------
		' FastFood
		' ------------------------------------------------------------------------------------------
		sCampos = "Documentos_Fastfood.PLU, " & _
							"Documentos_Fastfood.Descripcion, " & _
							"SUM(Documentos_Fastfood.Unidades) AS Unidades, " & _
							"SUM(Documentos_Fastfood.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		sFrom = "Documentos_Fastfood"

		sGroupBy = "Documentos_Fastfood.PLU, Documentos_Fastfood.Descripcion"

		sFlt = FiltroDesglose("Documentos_Fastfood.", nTermIni, nTermFin, FechaInicio, FechaFin)

		If Not oBD.FillTable(dtFastFood, sCampos, sFrom, sFlt, New List(Of SqlParameter), "PLU", False, True, sGroupBy) Then BuildExportData = New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.ErrorBD) : Exit Function

		' ------------------------------------------------------------------------------------------
		' Tratamientos
		' ------------------------------------------------------------------------------------------
		sCampos = "Documentos_Tratamientos.PLU, " & _
							"Documentos_Tratamientos.Descripcion, " & _
							"SUM(Documentos_Tratamientos.Unidades) AS Unidades, " & _
							"SUM(Documentos_Tratamientos.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		sFrom = "Documentos_Tratamientos"

		sGroupBy = "Documentos_Tratamientos.PLU, Documentos_Tratamientos.Descripcion"

		sFlt = FiltroDesglose("Documentos_Tratamientos.", nTermIni, nTermFin, FechaInicio, FechaFin)

		If Not oBD.FillTable(dtTratamientos, sCampos, sFrom, sFlt, New List(Of SqlParameter), "PLU", False, True, sGroupBy) Then BuildExportData = New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.ErrorBD) : Exit Function

		' ------------------------------------------------------------------------------------------
		' Suplementos Extra Menú
		' ------------------------------------------------------------------------------------------
		sCampos = "Documentos_Suplementos.PLU, " & _
							"Documentos_Suplementos.Descripcion, " & _
							"SUM(Documentos_Suplementos.Unidades) AS Unidades, " & _
						"SUM(Documentos_Suplementos.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		sFrom = "Documentos_Suplementos"

		sGroupBy = "Documentos_Suplementos.PLU, Documentos_Suplementos.Descripcion"

		' Only supplements that do not belong to a menu are counted; the flag is compared as the
		' text 'False'.
		sFlt = FiltroDesglose("Documentos_Suplementos.", nTermIni, nTermFin, FechaInicio, FechaFin) & " AND (Documentos_Suplementos.Suplemento_De_Menu = 'False')"

		If Not oBD.FillTable(dtSuplementosEXTRA, sCampos, sFrom, sFlt, New List(Of SqlParameter), "PLU", False, True, sGroupBy) Then BuildExportData = New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.ErrorBD) : Exit Function

		' ------------------------------------------------------------------------------------------
		' LINEAS TIPO PACKS
		' ------------------------------------------------------------------------------------------
		sCampos = "Documentos_Packs.PLU, " & _
							"Documentos_Packs.Descripcion, " & _
							"SUM(Documentos_Packs.Unidades) AS Unidades, " & _
							"SUM(Documentos_Packs.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		sFrom = "Documentos_Packs"

		sGroupBy = "Documentos_Packs.PLU, Documentos_Packs.Descripcion"

		sFlt = FiltroDesglose("Documentos_Packs.", nTermIni, nTermFin, FechaInicio, FechaFin)

		If Not oBD.FillTable(dtPacks, sCampos, sFrom, sFlt, New List(Of SqlParameter), "PLU", False, True, sGroupBy) Then BuildExportData = New DetailedSalesExport(DetailedSalesExport.DetailedSalesExportKind.ErrorBD) : Exit Function

		' ------------------------------------------------------------------------------------------
		' *** PROCESO ***
		' ------------------------------------------------------------------------------------------

		'Recorrer las líneas para ir capturando los artículos base por orden.
		iConta2 = -1
		' iConta2 is the last used index of the two parallel arrays, with -1 meaning empty. clave
		' holds the last captured PLU and starts at -1, so any real code counts as new.
		clave = menos1
		arrCodArticulo = Nothing
		arrDescripcionArti = Nothing
		For Each drLinea As DsInformesDos.DtDesgloseLineasRow In dtLineas
			' Base lines have no combined auxiliary and Tipo_Desglose 0. Rows are sorted by PLU
			' and clave changes only on a captured row, so each PLU is captured once even when
			' rows of other kinds sit between its rows.
			If drLinea.PLU <> clave AndAlso drLinea.PLU_Aux_Combinado <= 0 AndAlso drLinea.Tipo_Desglose = 0 Then
				clave = drLinea.PLU
				iConta2 = iConta2 + 1
				' The arrays grow by one slot per new article. The first slot is created fresh,
				' since the arrays start as Nothing.
				If iConta2 = 0 Then
					ReDim arrCodArticulo(0)
					ReDim arrDescripcionArti(0)
				Else
					ReDim Preserve arrCodArticulo(iConta2)
					ReDim Preserve arrDescripcionArti(iConta2)
				End If
				arrCodArticulo(iConta2) = clave
				' The description comes from the joined article and is left empty when Obsoleto()
				' is true.
				If Not drLinea.Obsoleto() Then
					arrDescripcionArti(iConta2) = drLinea.Descripcion
				Else
					arrDescripcionArti(iConta2) = ""
				End If
			End If
		Next

		'Una vez capturados los artículos base, recorrer estos sumando las unidades consumidas.
		'La salida de artículo aquí siempre tendrá código único (el base)
		For i = 0 To iConta2
			' Units are summed over every line of the PLU without a combined auxiliary, whatever
			' its Tipo_Desglose. When no base article was captured, iConta2 stays -1 and this loop
			' does not run.
			For Each drLinea As DsInformesDos.DtDesgloseLineasRow In dtLineas.Select("PLU = " & arrCodArticulo(i) & " AND PLU_Aux_Combinado <= 0")
				nUnidades = nUnidades + drLinea.Unidades
			Next
			nRegistros += 1
			' The result table is still empty and the captured codes are distinct, so each base
			' article becomes a new row without a lookup.
			dtArticulosDesglosadosEXPORT.AddDtArticulosDesglosadosRow(arrCodArticulo(i), arrDescripcionArti(i), nUnidades)
			nUnidades = 0
		Next


		'-------------- BASE COMBINADO --------------

		'Recorrer las líneas para ir capturando los artículos base combinado por orden.
		iConta2 = -1
		' The arrays are reset and refilled for combined articles; entries from the base pass are
		' not kept in them.
		clave = menos1
		arrCodArticulo = Nothing
		arrDescripcionArti = Nothing
		For Each drLinea As DsInformesDos.DtDesgloseLineasRow In dtLineas
			' Combined lines have an auxiliary code and an auxiliary type above 0, and the base
			' article of each is captured first. Its description is Descripcion_Base plus the
			' translated text for type 1 or type 2; any other type leaves the description as
			' Nothing.
			If drLinea.PLU <> clave AndAlso drLinea.PLU_Aux_Combinado > 0 AndAlso drLinea.Tipo_De_Auxiliar > 0 AndAlso drLinea.Tipo_Desglose = 0 Then
				clave = drLinea.PLU
				iConta2 = iConta2 + 1
				If iConta2 = 0 Then
					ReDim arrCodArticulo(0)
					ReDim arrDescripcionArti(0)
				Else
					ReDim Preserve arrCodArticulo(iConta2)
					ReDim Preserve arrDescripcionArti(iConta2)
				End If
				arrCodArticulo(iConta2) = clave
				If drLinea.Tipo_De_Auxiliar = 1 Then
					arrDescripcionArti(iConta2) = drLinea.Descripcion_Base & " " & Traduc(6176)
				End If
				If drLinea.Tipo_De_Auxiliar = 2 Then
					arrDescripcionArti(iConta2) = drLinea.Descripcion_Base & " " & Traduc(6177)
				End If
			End If
		Next

		'si el código de artículo + auxiliar ya existe, no volver a cargarlo
		bYaEnLista = False
		' A second pass adds each auxiliary code not yet in the arrays, described by
		' Descripcion_Auxiliar. A code already captured as a combined base article shares that
		' entry. The membership test is a linear scan, so this pass grows with lines times
		' captured codes.
		For Each drLinea As DsInformesDos.DtDesgloseLineasRow In dtLineas
			If drLinea.PLU_Aux_Combinado > 0 AndAlso drLinea.Tipo_De_Auxiliar > 0 AndAlso drLinea.Tipo_Desglose = 0 Then
				For i = 0 To iConta2
					bYaEnLista = False
					' The flag is reset on each comparison and the scan stops at the first match,
					' so it ends True only when the code is present. Before the first entry exists
					' the loop does not run and the flag stays False.
					If arrCodArticulo(i) = drLinea.PLU_Aux_Combinado Then bYaEnLista = True : Exit For
				Next
				If Not bYaEnLista Then
					clave = drLinea.PLU_Aux_Combinado
					iConta2 = iConta2 + 1
					If iConta2 = 0 Then
						ReDim arrCodArticulo(0)
						ReDim arrDescripcionArti(0)
					Else
						ReDim Preserve arrCodArticulo(iConta2)
						ReDim Preserve arrDescripcionArti(iConta2)
					End If
					arrCodArticulo(iConta2) = clave
					If drLinea.Tipo_De_Auxiliar = 1 Then
						arrDescripcionArti(iConta2) = drLinea.Descripcion_Auxiliar & " " & Traduc(6176)
					End If
					If drLinea.Tipo_De_Auxiliar = 2 Then
						arrDescripcionArti(iConta2) = drLinea.Descripcion_Auxiliar & " " & Traduc(6177)
					End If
				End If
			End If
		Next

		'Una vez capturados los artículos base, recorrer estos sumando las unidades consumidas.
		nUnidades = 0
		For i = 0 To iConta2
			' A combined line counts for both of its codes: a line with PLU 10, auxiliary 20 and 3
			' units adds 3 to article 10 and 3 to article 20.
			For Each drLinea As DsInformesDos.DtDesgloseLineasRow In dtLineas.Select("(PLU = " & arrCodArticulo(i) & " OR PLU_Aux_Combinado = " & arrCodArticulo(i) & ") AND (PLU_Aux_Combinado > 0)")
				nUnidades = nUnidades + drLinea.Unidades
			Next
			bYaExistia = False
			' If the code already has a row from the base pass, the units are added to it and its
			' earlier description is kept; otherwise a new row is added.
			For Each dr As DsConfigExport.DtArticulosDesglosadosRow In dtArticulosDesglosadosEXPORT.Select("PLU = " & arrCodArticulo(i))
				dr.Uds = dr.Uds + nUnidades
				bYaExistia = True
			Next
			If Not bYaExistia Then
				nRegistros += 1
				dtArticulosDesglosadosEXPORT.AddDtArticulosDesglosadosRow(arrCodArticulo(i), arrDescripcionArti(i), nUnidades)
			End If
			nUnidades = 0
		Next

		' PROCESO  // PROCESO  // PROCESO  // PROCESO
		' MENUS // MENUS // MENUS // MENUS // MENUS //
		'Recorrer los menus para ir capturando los artículos base por orden.
		iConta2 = -1
		clave = menos1
		arrCodArticulo = Nothing
		arrDescripcionArti = Nothing
		' Menus, fast food, treatments, extra supplements and packs follow one pattern: distinct
		' PLUs in query order, then units summed per PLU and merged by code. Rows are grouped by
		' PLU and description, so a PLU with two descriptions keeps the first one met.
		For Each drMenu As DsInformesDos.DtDesgloseVariosRow In dtMenus
			If drMenu.PLU <> clave Then
				clave = drMenu.PLU
				iConta2 = iConta2 + 1
				If iConta2 = 0 Then
					ReDim arrCodArticulo(0)
					ReDim arrDescripcionArti(0)
				Else
					ReDim Preserve arrCodArticulo(iConta2)
					ReDim Preserve arrDescripcionArti(iConta2)
				End If
				arrCodArticulo(iConta2) = clave
				arrDescripcionArti(iConta2) = drMenu.Descripcion
			End If
		Next

		'Una vez capturados los articulos base de menus, recorrer estos sumando las unidades consumidas.
		nUnidades = 0
		For i = 0 To iConta2
			' Example: menu rows for PLU 7 with 2 and 5 units give 7. If article 7 already has 4
			' units from the lines, its row ends with 11.
			For Each drMenu As DsInformesDos.DtDesgloseVariosRow In dtMenus.Select("PLU = " & arrCodArticulo(i))
				nUnidades = nUnidades + drMenu.Unidades
			Next
			bYaExistia = False
			For Each dr As DsConfigExport.DtArticulosDesglosadosRow In dtArticulosDesglosadosEXPORT.Select("PLU = " & arrCodArticulo(i))
				dr.Uds = dr.Uds + nUnidades
				bYaExistia = True
			Next
			If Not bYaExistia Then
				nRegistros += 1
				dtArticulosDesglosadosEXPORT.AddDtArticulosDesglosadosRow(arrCodArticulo(i), arrDescripcionArti(i), nUnidades)
			End If
			nUnidades = 0
		Next

		' PROCESO  // PROCESO  // PROCESO  // PROCESO
		' FAST FOOD // FAST FOOD // FAST FOOD // FAST FOOD

		'Recorrer el fast food para ir capturando los artículos base por orden.
		iConta2 = -1
		clave = menos1
		arrCodArticulo = Nothing
		arrDescripcionArti = Nothing
		' The same code can appear in several sources. Each later source adds to the row created
		' by the first source that had the code.
		For Each drFastFood As DsInformesDos.DtDesgloseVariosRow In dtFastFood
			If drFastFood.PLU <> clave Then
				clave = drFastFood.PLU
				iConta2 = iConta2 + 1
				If iConta2 = 0 Then
					ReDim arrCodArticulo(0)
					ReDim arrDescripcionArti(0)
				Else
					ReDim Preserve arrCodArticulo(iConta2)
					ReDim Preserve arrDescripcionArti(iConta2)
				End If
				arrCodArticulo(iConta2) = clave
				arrDescripcionArti(iConta2) = drFastFood.Descripcion
			End If
		Next

		'Una vez capturados los articulos base de fast food, recorrer estos sumando las unidades consumidas.
		nUnidades = 0
		For i = 0 To iConta2
			For Each drFastFood As DsInformesDos.DtDesgloseVariosRow In dtFastFood.Select("PLU = " & arrCodArticulo(i))
				nUnidades = nUnidades + drFastFood.Unidades
			Next
			bYaExistia = False
			For Each dr As DsConfigExport.DtArticulosDesglosadosRow In dtArticulosDesglosadosEXPORT.Select("PLU = " & arrCodArticulo(i))
				dr.Uds = dr.Uds + nUnidades
				bYaExistia = True
			Next
			If Not bYaExistia Then
				nRegistros += 1
				dtArticulosDesglosadosEXPORT.AddDtArticulosDesglosadosRow(arrCodArticulo(i), arrDescripcionArti(i), nUnidades)
			End If
			nUnidades = 0
		Next

		' PROCESO  // PROCESO  // PROCESO  // PROCESO
		' TRATAMIENTOS //  TRATAMIENTOS  //  TRATAMIENTOS

		'Recorrer los tratamientos para ir capturando los artículos base por orden.
		iConta2 = -1
		clave = menos1
		arrCodArticulo = Nothing
		arrDescripcionArti = Nothing
		For Each drTratamiento As DsInformesDos.DtDesgloseVariosRow In dtTratamientos
			If drTratamiento.PLU <> clave Then
				clave = drTratamiento.PLU
				iConta2 = iConta2 + 1
				If iConta2 = 0 Then
					ReDim arrCodArticulo(0)
					ReDim arrDescripcionArti(0)
				Else
					ReDim Preserve arrCodArticulo(iConta2)
					ReDim Preserve arrDescripcionArti(iConta2)
				End If
				arrCodArticulo(iConta2) = clave
				arrDescripcionArti(iConta2) = drTratamiento.Descripcion
			End If
		Next

		'Una vez capturados los articulos base de tratamientos, recorrer estos sumando las unidades consumidas.
		nUnidades = 0
		For i = 0 To iConta2
			For Each drTratamiento As DsInformesDos.DtDesgloseVariosRow In dtTratamientos.Select("PLU = " & arrCodArticulo(i))
				nUnidades = nUnidades + drTratamiento.Unidades
			Next
			bYaExistia = False
			For Each dr As DsConfigExport.DtArticulosDesglosadosRow In dtArticulosDesglosadosEXPORT.Select("PLU = " & arrCodArticulo(i))
				dr.Uds = dr.Uds + nUnidades
				bYaExistia = True
			Next
			If Not bYaExistia Then
				nRegistros += 1
				dtArticulosDesglosadosEXPORT.AddDtArticulosDesglosadosRow(arrCodArticulo(i), arrDescripcionArti(i), nUnidades)
			End If
			nUnidades = 0
		Next


		' PROCESO  // PROCESO  // PROCESO  // PROCESO
		'SUPLEMENTOS EXTRA de MENU //  SUPLEMENTO EXTRA de MENU  // 

		'Recorrer las líneas para ir capturando los artículos base por orden.
		iConta2 = -1
		clave = menos1
		arrCodArticulo = Nothing
		arrDescripcionArti = Nothing
		For Each drLinea As DsInformesDos.DtDesgloseVariosRow In dtSuplementosEXTRA
			If drLinea.PLU <> clave Then
				clave = drLinea.PLU
				iConta2 = iConta2 + 1
				If iConta2 = 0 Then
					ReDim arrCodArticulo(0)
					ReDim arrDescripcionArti(0)
				Else
					ReDim Preserve arrCodArticulo(iConta2)
					ReDim Preserve arrDescripcionArti(iConta2)
				End If
				arrCodArticulo(iConta2) = clave
				arrDescripcionArti(iConta2) = drLinea.Descripcion
			End If
		Next

		'Una vez capturados los artículos base, recorrer estos sumando las unidades consumidas.
		nUnidades = 0
		For i = 0 To iConta2
			For Each drSuplementoExtraMenu As DsInformesDos.DtDesgloseVariosRow In dtSuplementosEXTRA.Select("PLU = " & arrCodArticulo(i))
				nUnidades = nUnidades + drSuplementoExtraMenu.Unidades
			Next
			bYaExistia = False
			For Each dr As DsConfigExport.DtArticulosDesglosadosRow In dtArticulosDesglosadosEXPORT.Select("PLU = " & arrCodArticulo(i))
				dr.Uds = dr.Uds + nUnidades
				bYaExistia = True
			Next
			If Not bYaExistia Then
				nRegistros += 1
				dtArticulosDesglosadosEXPORT.AddDtArticulosDesglosadosRow(arrCodArticulo(i), arrDescripcionArti(i), nUnidades)
			End If
			nUnidades = 0
		Next

		' PROCESO  // PROCESO  // PROCESO  // PROCESO  // PROCESO  //
		' PACKS  // PACKS  // PACKS  // // PACKS  // PACKS  // PACKS

		'Recorrer las líneas para ir capturando los artículos base por orden.
		iConta2 = -1
		clave = menos1
		arrCodArticulo = Nothing
		arrDescripcionArti = Nothing
		' Packs are merged last, so their units land on rows added by any earlier source when
		' codes coincide.
		For Each drLinea As DsInformesDos.DtDesgloseVariosRow In dtPacks
			If drLinea.PLU <> clave Then
				clave = drLinea.PLU
				iConta2 = iConta2 + 1
				If iConta2 = 0 Then
					ReDim arrCodArticulo(0)
					ReDim arrDescripcionArti(0)
				Else
					ReDim Preserve arrCodArticulo(iConta2)
					ReDim Preserve arrDescripcionArti(iConta2)
				End If
				arrCodArticulo(iConta2) = clave
				arrDescripcionArti(iConta2) = drLinea.Descripcion
			End If
		Next

		'Una vez capturados los artículos base, recorrer estos sumando las unidades consumidas.
		nUnidades = 0
		For i = 0 To iConta2
			For Each drPacks As DsInformesDos.DtDesgloseVariosRow In dtPacks.Select("PLU = " & arrCodArticulo(i))
				nUnidades = nUnidades + drPacks.Unidades
			Next
			bYaExistia = False
			For Each dr As DsConfigExport.DtArticulosDesglosadosRow In dtArticulosDesglosadosEXPORT.Select("PLU = " & arrCodArticulo(i))
				dr.Uds = dr.Uds + nUnidades
				bYaExistia = True
			Next
			If Not bYaExistia Then
				nRegistros += 1
				dtArticulosDesglosadosEXPORT.AddDtArticulosDesglosadosRow(arrCodArticulo(i), arrDescripcionArti(i), nUnidades)
			End If
			nUnidades = 0
		Next


		' Returned even when every source was empty, in which case the table has no rows; SinDatos
		' comes only from the template checks above.
		Return New DetailedSalesExport(dtArticulosDesglosadosEXPORT)
	End Function

#End Region

	''' <summary>
	''' Pairs a map of DataTables keyed by decimal with a CacheMode. An unset _modo holds 0, which
	''' is Default rather than Invalid.
	''' </summary>
	Public Class TableCache
		Private _tablas As Dictionary(Of Decimal, DataTable)
		Private _modo As CacheMode

		Public Enum CacheMode As Integer
			Invalid = -1
			[Default] = 0
			Enabled = 1
		End Enum
	End Class

	''' <summary>
	''' Holds tables keyed by decimal, a step and a description. Because Unset is -1, a new _paso
	''' holds 0 and so starts as Header, not Unset.
	''' </summary>
	Public Class ExportOptions
		Private _tablas As Dictionary(Of Decimal, DataTable)
		Private _paso As ExportStep
		Private _descripcion As String

		Public Enum ExportStep As Integer
			Unset = -1
			Header = 0
			Lines = 1
			Totals = 2
			Footer = 3
			Complete = 4
		End Enum
	End Class
End Class
