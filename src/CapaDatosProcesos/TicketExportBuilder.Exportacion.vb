' Builds an in-memory DataSet for each exported document kind from one export template and stores
' each in DataSetsByKind under a numeric key. LoadTable reads the template and its column lines
' and builds header and line filters from the template's terminal range and the requested dates.
' For each kind the template enables, it runs QueryTable three times (headers, lines, payments)
' and, when asked, LoadSubLines; disabled kinds get empty tables of the same names. QueryTable
' turns the template lines of one section into a select list and reads it through the shared
' SessionContext. LoadExtraTables finishes with key 0, the headers of all enabled types. Failures
' come back as a message string, and an empty string means success.
Imports CapaDatos
Imports CapaDatos.DsConfigExport
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class TicketExportBuilder
	''' <summary>Dataset diccionario con todas las plantillas.
	''' <para>Key: Tipo de documento exportado</para>
	''' <para>Value: DataSet con las tablas correspondientes a la cabecera, lineas y pagos de la query.</para></summary>
	Public DataSetsByKind As Dictionary(Of Decimal, DataSet)


#Region "Exportación documentos --> Tablas intermedias"
	Private Contexto As New SessionContext
	''' <returns>Vacio si no ha habido problemas o un mensaje de error en caso contrario.</returns>
	Public Function LoadTable(Plantilla As Decimal, Desde As DateTime, Hasta As DateTime, SoloNoSubidos As Boolean) As String

		' The template header and its lines are read with the same @Codigo_Plantilla parameter
		' list. A failed read returns a fixed message, and an absent template returns the
		' translated text formatted with the code and uppercased. A template with no lines returns
		' another translated text.
		Dim ta As New DsConfigExport.Config_ExportDataTable
		Dim tal As New DsConfigExport.Config_Export_LineasDataTable
		Dim Prm As New List(Of SqlClient.SqlParameter) From {
		New SqlClient.SqlParameter("@Codigo_Plantilla", Plantilla)
		}
		If Contexto.FillTable(ta, "*", "Config_Export", "Codigo = @Codigo_Plantilla", Prm, "", False, True, "") = False Then Return "Error en la consulta SQL, por favor póngase en contacto con RENVEREL (TA Fill obteniendo Config_Export)"
		If Contexto.FillTable(tal, "*", "Config_Export_Lineas", "Codigo = @Codigo_Plantilla", Prm, "", False, True, "") = False Then Return "Error en la consulta SQL, por favor póngase en contacto con RENVEREL (TA Fill obteniendo Config_Export_Lineas)"
		Dim filas As DataRow() = ta.Select()
		If ta Is Nothing OrElse filas.Length <= 0 Then Return String.Format(Traduc(21427), Plantilla).ToUpper()
		If tal Is Nothing OrElse DirectCast(tal, DataTable).Select.Length <= 0 Then Return Traduc(6870)

		' Only the first row is used; Codigo is expected to select one template.
		Dim cp As Config_ExportRow = DirectCast(filas(0), Config_ExportRow)
		' Key columns that start every select list and are passed again as the Orden argument. The
		' line and payment keys are qualified with their table because those reads run on joins
		' with Documentos_Cabecera.
		Dim SelectCabeceras As String = "Serie,Tipo,Numero,Terminal,Fecha"
		Dim SelectLineas As String = "Documentos_Lineas.Serie,Documentos_Lineas.Tipo,Documentos_Lineas.Numero,Documentos_Lineas.Terminal,Documentos_Lineas.Fecha,Documentos_Lineas.Linea"
		Dim SelectPagos As String = "Documentos_Pagos.Serie,Documentos_Pagos.Numero,Documentos_Pagos.Linea"
		Dim udrs As LoadResult
		' Lines and payments are joined to the header on Serie and Numero, so filters that name
		' Documentos_Cabecera columns, such as the upload flag, can apply to them.
		Dim FROMlineas As String = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_Lineas ON 
                                    dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND 
                                    dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero "
		Dim FROMpagos As String = "Documentos_Cabecera INNER JOIN Documentos_Pagos ON 
                                    Documentos_Cabecera.Serie = Documentos_Pagos.Serie AND
                                    Documentos_Cabecera.Numero = Documentos_Pagos.Numero"

		' Templates with TipoExport below 2 stop here with a translated message before any
		' document is read.
		If cp.TipoExport < 2 Then Return Traduc(21608)
		' Both terminal bounds are inclusive: with Term_ini 1 and Term_fin 3 the header filter
		' starts "Documentos_Cabecera.Terminal>= 1 AND Documentos_Cabecera.Terminal <= 3 AND "
		' followed by the date condition. The values are written into the text, and the later
		' reads pass an empty parameter list.
		Dim WhereCab As String = String.Format("Documentos_Cabecera.Terminal>= {0} AND Documentos_Cabecera.Terminal <= {1} AND {2}", cp.Term_ini, cp.Term_fin,
										 zSQL.FechaEntre("Documentos_Cabecera.Fecha", Desde, Hasta))
		Dim WhereLin As String = String.Format("Documentos_Lineas.Terminal>= {0} AND Documentos_Lineas.Terminal <= {1} AND {2}", cp.Term_ini, cp.Term_fin,
										 zSQL.FechaEntre("Documentos_Lineas.Fecha", Desde, Hasta))


		' The same header condition goes on both filters; it works for lines only because the line
		' read uses the header join.
		If SoloNoSubidos Then WhereCab &= " AND Documentos_Cabecera.DocumentoEnviado_WebLink = 'False'" : WhereLin &= " AND Documentos_Cabecera.DocumentoEnviado_WebLink = 'False'"

		' Collects the Tipo values of every enabled kind, for the index read in LoadExtraTables.
		Dim TiposDoc As List(Of Integer) = New List(Of Integer)
		Dim dsAux As DataSet
		' Names of the sub-line tables; disabled kinds add empty tables with these names.
		Dim TiposLineas As List(Of String) = New List(Of String) From {"Documentos_Suplementos", "Documentos_Menus", "Documentos_FastFood", "Documentos_Packs", "Documentos_Tratamientos"}

		'Tickets barra
		dsAux = New DataSet("Tickets Barra")
		' Each kind block follows the same order: headers, lines, payments, each returning on the
		' first error message. The payments read reuses the header filter because it runs on the
		' header join. An early return leaves the data sets of earlier kinds already added to
		' DataSetsByKind.
		If cp.TB Then
			Dim WhereCab2 As String, WhereLin2 As String
			Dim TipoDoc As ModTiposTpv.TiposDocumento = ModTiposTpv.TiposDocumento.TicketBarra
			WhereCab2 = WhereCab & String.Format(" AND Documentos_Cabecera.Tipo = {0}", CInt(TipoDoc))
			WhereLin2 = WhereLin & String.Format(" AND Documentos_Lineas.Tipo = {0}", CInt(TipoDoc))
			TiposDoc.Add(TipoDoc)
			udrs = QueryTable(tal, "Documentos_Cabecera", ExportCatalog.ExportCode.TicketsBarra_Cabecera, WhereCab2, SelectCabeceras, SelectCabeceras)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtCab As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMlineas, "Documentos_Lineas", ExportCatalog.ExportCode.TicketsBarra_Lineas, WhereLin2, SelectLineas, SelectLineas)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtLin As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMpagos, "Documentos_Pagos", ExportCatalog.ExportCode.TicketsBarra_Pagos, WhereCab2, SelectPagos, SelectPagos)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtPag As DataTable = udrs.Table
			' Renaming gives every data set the same table names, whatever source table each read
			' came from.
			dtCab.TableName = "Cabecera"
			dtLin.TableName = "Lineas"
			dtPag.TableName = "Pagos"
			dsAux.Tables.Add(dtCab)
			dsAux.Tables.Add(dtLin)
			dsAux.Tables.Add(dtPag)
			' Sub-line tables are added only when the template asks for them; otherwise an enabled
			' kind holds just Cabecera, Lineas and Pagos.
			If cp.SubLineas_Documentos Then
				Dim txt As String = LoadSubLines(WhereCab2, dsAux)
				If txt.Length > 0 Then Return txt
			End If

		Else
			' A disabled kind still gets all eight tables, empty and without columns.
			dsAux.Tables.Add(New DataTable("Cabecera"))
			dsAux.Tables.Add(New DataTable("Lineas"))
			dsAux.Tables.Add(New DataTable("Pagos"))
			For Each strTipLin As String In TiposLineas
				dsAux.Tables.Add(New DataTable(strTipLin))
			Next
		End If
		' Dictionary.Add throws on a duplicate key, so DataSetsByKind must exist and must not
		' already hold keys 1, 2, 4, 5, 6 or 0 when LoadTable runs.
		DataSetsByKind.Add(1, dsAux)

		'Tickets mesa
		dsAux = New DataSet("Tickets Mesa")
		If cp.TM Then
			Dim WhereCab2 As String, WhereLin2 As String
			' Table tickets take two Tipo values, 2 and 6, written literally, and both go into
			' TiposDoc.
			WhereCab2 = WhereCab & " AND Documentos_Cabecera.Tipo  IN (2,6)"
			WhereLin2 = WhereLin & " AND Documentos_Lineas.Tipo IN (2,6)"
			TiposDoc.Add(2) : TiposDoc.Add(6)
			udrs = QueryTable(tal, "Documentos_Cabecera", ExportCatalog.ExportCode.TicketsMesa_Cabecera, WhereCab2, SelectCabeceras, SelectCabeceras)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtCab As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMlineas, "Documentos_Lineas", ExportCatalog.ExportCode.TicketsMesa_Lineas, WhereLin2, SelectLineas, SelectLineas)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtLin As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMpagos, "Documentos_Pagos", ExportCatalog.ExportCode.TicketsMesa_Pagos, WhereCab2, SelectPagos, SelectPagos)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtPag As DataTable = udrs.Table
			dtCab.TableName = "Cabecera"
			dtLin.TableName = "Lineas"
			dtPag.TableName = "Pagos"
			dsAux.Tables.Add(dtCab)
			dsAux.Tables.Add(dtLin)
			dsAux.Tables.Add(dtPag)
			If cp.SubLineas_Documentos Then
				Dim txt As String = LoadSubLines(WhereCab2, dsAux)
				If txt.Length > 0 Then Return txt
			End If
		Else
			dsAux.Tables.Add(New DataTable("Cabecera"))
			dsAux.Tables.Add(New DataTable("Lineas"))
			dsAux.Tables.Add(New DataTable("Pagos"))
			For Each strTipLin As String In TiposLineas
				dsAux.Tables.Add(New DataTable(strTipLin))
			Next
		End If
		DataSetsByKind.Add(2, dsAux)


		'Facturas 
		dsAux = New DataSet("Facturas Albaranes")
		If cp.FA Then
			Dim WhereCab2 As String, WhereLin2 As String
			Dim TipoDoc As ModTiposTpv.TiposDocumento = ModTiposTpv.TiposDocumento.FacturaMesa
			WhereCab2 = WhereCab & String.Format(" AND Documentos_Cabecera.Tipo = {0}", CInt(TipoDoc))
			WhereLin2 = WhereLin & String.Format(" AND Documentos_Lineas.Tipo = {0}", CInt(TipoDoc))
			TiposDoc.Add(TipoDoc)
			udrs = QueryTable(tal, "Documentos_Cabecera", ExportCatalog.ExportCode.Facturas_Cabecera, WhereCab2, SelectCabeceras, SelectCabeceras)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtCab As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMlineas, "Documentos_Lineas", ExportCatalog.ExportCode.Facturas_Lineas, WhereLin2, SelectLineas, SelectLineas)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtLin As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMpagos, "Documentos_Pagos", ExportCatalog.ExportCode.Facturas_Pagos, WhereCab2, SelectPagos, SelectPagos)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtPag As DataTable = udrs.Table
			dtCab.TableName = "Cabecera"
			dtLin.TableName = "Lineas"
			dtPag.TableName = "Pagos"
			dsAux.Tables.Add(dtCab)
			dsAux.Tables.Add(dtLin)
			dsAux.Tables.Add(dtPag)
			If cp.SubLineas_Documentos Then
				Dim txt As String = LoadSubLines(WhereCab2, dsAux)
				If txt.Length > 0 Then Return txt
			End If
		Else
			dsAux.Tables.Add(New DataTable("Cabecera"))
			dsAux.Tables.Add(New DataTable("Lineas"))
			dsAux.Tables.Add(New DataTable("Pagos"))
			For Each strTipLin As String In TiposLineas
				dsAux.Tables.Add(New DataTable(strTipLin))
			Next
		End If
		' Invoices are stored under key 4; key 3 is not filled by this method.
		DataSetsByKind.Add(4, dsAux)


		'Facturas Rectificativa
		dsAux = New DataSet("Facturas Rectificativas")
		If cp.FR Then
			Dim WhereCab2 As String, WhereLin2 As String
			Dim TipoDoc As ModTiposTpv.TiposDocumento = ModTiposTpv.TiposDocumento.FacturaRectificativa
			WhereCab2 = WhereCab & String.Format(" AND Documentos_Cabecera.Tipo = {0}", CInt(TipoDoc))
			WhereLin2 = WhereLin & String.Format(" AND Documentos_Lineas.Tipo = {0}", CInt(TipoDoc))
			TiposDoc.Add(TipoDoc)
			udrs = QueryTable(tal, "Documentos_Cabecera", ExportCatalog.ExportCode.FacturasRectificativas_Cabecera, WhereCab2, SelectCabeceras, SelectCabeceras)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtCab As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMlineas, "Documentos_Lineas", ExportCatalog.ExportCode.FacturasRectificativas_Lineas, WhereLin2, SelectLineas, SelectLineas)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtLin As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMpagos, "Documentos_Pagos", ExportCatalog.ExportCode.FacturasRectificativas_Pagos, WhereCab2, SelectPagos, SelectPagos)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtPag As DataTable = udrs.Table
			dtCab.TableName = "Cabecera"
			dtLin.TableName = "Lineas"
			dtPag.TableName = "Pagos"
			dsAux.Tables.Add(dtCab)
			dsAux.Tables.Add(dtLin)
			dsAux.Tables.Add(dtPag)
			If cp.SubLineas_Documentos Then
				Dim txt As String = LoadSubLines(WhereCab2, dsAux)
				If txt.Length > 0 Then Return txt
			End If
		Else
			dsAux.Tables.Add(New DataTable("Cabecera"))
			dsAux.Tables.Add(New DataTable("Lineas"))
			dsAux.Tables.Add(New DataTable("Pagos"))
			For Each strTipLin As String In TiposLineas
				dsAux.Tables.Add(New DataTable(strTipLin))
			Next
		End If
		DataSetsByKind.Add(5, dsAux)


		'Albaranes	
		dsAux = New DataSet("Albaranes")
		If cp.AL Then
			Dim WhereCab2 As String, WhereLin2 As String
			Dim TipoDoc As ModTiposTpv.TiposDocumento = ModTiposTpv.TiposDocumento.Albaran
			WhereCab2 = WhereCab & String.Format(" AND Documentos_Cabecera.Tipo = {0}", CInt(TipoDoc))
			WhereLin2 = WhereLin & String.Format(" AND Documentos_Lineas.Tipo = {0}", CInt(TipoDoc))
			TiposDoc.Add(TipoDoc)
			udrs = QueryTable(tal, "Documentos_Cabecera", ExportCatalog.ExportCode.Albaranes_Cabecera, WhereCab2, SelectCabeceras, SelectCabeceras)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtCab As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMlineas, "Documentos_Lineas", ExportCatalog.ExportCode.Albaranes_Lineas, WhereLin2, SelectLineas, SelectLineas)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtLin As DataTable = udrs.Table
			udrs = QueryTable(tal, FROMpagos, "Documentos_Pagos", ExportCatalog.ExportCode.Albaranes_Pagos, WhereCab2, SelectPagos, SelectPagos)
			If Not String.IsNullOrEmpty(udrs.ErrorMessage) Then Return udrs.ErrorMessage
			Dim dtPag As DataTable = udrs.Table
			dtCab.TableName = "Cabecera"
			dtLin.TableName = "Lineas"
			dtPag.TableName = "Pagos"
			dsAux.Tables.Add(dtCab)
			dsAux.Tables.Add(dtLin)
			dsAux.Tables.Add(dtPag)
			If cp.SubLineas_Documentos Then
				Dim txt As String = LoadSubLines(WhereCab2, dsAux)
				If txt.Length > 0 Then Return txt
			End If
		Else
			dsAux.Tables.Add(New DataTable("Cabecera"))
			dsAux.Tables.Add(New DataTable("Lineas"))
			dsAux.Tables.Add(New DataTable("Pagos"))
			For Each strTipLin As String In TiposLineas
				dsAux.Tables.Add(New DataTable(strTipLin))
			Next
		End If
		DataSetsByKind.Add(6, dsAux)

		Return LoadExtraTables(WhereCab, TiposDoc)

	End Function

	''' <summary>
	''' The rows of one table for one section of the template: the key columns, then the columns the
	''' template's lines give for that section (Tabla = section), in line order, ordered by the keys.
	''' </summary>
	Private Function QueryTable(Lineas As Config_Export_LineasDataTable, Tabla As String, Seccion As Decimal, Filtro As String, Claves As String, Orden As String) As LoadResult
		' The single-table form: the source and the column prefix are the same table, as for the
		' header reads.
		Return QueryTable(Lineas, Tabla, Tabla, Seccion, Filtro, Claves, Orden)
	End Function

	''' <summary>
	''' As above, read from Origen (a join) with the template's columns taken from Tabla.
	''' </summary>
	Private Function QueryTable(Lineas As Config_Export_LineasDataTable, Origen As String, Tabla As String, Seccion As Decimal, Filtro As String, Claves As String, Orden As String) As LoadResult
		' The select list starts with the non-blank key columns in their given order.
		Dim Campos As New List(Of String)(Claves.Split(","c).Where(Function(c) c.Trim.Length > 0))
		' Template lines whose Tabla equals Seccion follow, sorted by Linea. A blank Campo is
		' skipped and a blank Nombre falls back to Campo. Example: Tabla "Documentos_Lineas",
		' Campo "Precio", Nombre "Importe" gives "Documentos_Lineas.Precio AS [Importe]". An
		' identical column string is added only once.
		For Each Linea As Config_Export_LineasRow In Lineas.Select(String.Format("Tabla = {0}", Seccion), "Linea")
			If Linea.IsCampoNull OrElse Linea.Campo.Trim.Length = 0 Then Continue For
			Dim Nombre As String = If(Linea.IsNombreNull OrElse Linea.Nombre.Trim.Length = 0, Linea.Campo.Trim, Linea.Nombre.Trim)
			Dim Columna As String = String.Format("{0}.{1} AS [{2}]", Tabla, Linea.Campo.Trim, Nombre)
			If Not Campos.Contains(Columna) Then Campos.Add(Columna)
		Next
		' The table is named after Tabla; LoadTable renames it afterwards.
		Dim Resultado As New DataTable(Tabla)
		' On failure the result carries only ErrorMessage and Table stays Nothing; on success only
		' Table is set, so callers test ErrorMessage with String.IsNullOrEmpty.
		If Not Contexto.FillTable(Resultado, String.Join(", ", Campos), Origen, Filtro, New List(Of SqlClient.SqlParameter), Orden, True, True, "") Then
			Return New LoadResult With {.ErrorMessage = String.Format("Error en la consulta SQL, por favor póngase en contacto con RENVEREL (TA Fill obteniendo {0})", Tabla)}
		End If
		Return New LoadResult With {.Table = Resultado}
	End Function

	''' <summary>
	''' Adds to the set the sub-lines (supplements, menus, fast food, packs, treatments) of the
	''' documents the header filter selects, one table each.
	''' </summary>
	''' <returns>Empty, or the message of the first failed read.</returns>
	Private Function LoadSubLines(WhereCab As String, Destino As DataSet) As String
		For Each Tabla As String In {"Documentos_Suplementos", "Documentos_Menus", "Documentos_FastFood", "Documentos_Packs", "Documentos_Tratamientos"}
			' Each sub-line table is joined to the header on Serie and Numero, so the header
			' filter passed in, including its Tipo and upload conditions, selects its rows. All
			' columns of the sub-line table are read.
			Dim Origen As String = String.Format("Documentos_Cabecera INNER JOIN {0} ON Documentos_Cabecera.Serie = {0}.Serie AND Documentos_Cabecera.Numero = {0}.Numero", Tabla)
			Dim SubLineas As New DataTable(Tabla)
			If Not Contexto.FillTable(SubLineas, Tabla & ".*", Origen, WhereCab, New List(Of SqlClient.SqlParameter), "", True, True, "") Then
				Return String.Format("Error en la consulta SQL, por favor póngase en contacto con RENVEREL (TA Fill obteniendo {0})", Tabla)
			End If
			' An existing table of the same name is removed first because adding a second table
			' with that name to a DataSet throws.
			If Destino.Tables.Contains(Tabla) Then Destino.Tables.Remove(Tabla)
			Destino.Tables.Add(SubLineas)
		Next
		' An empty string means every one of the five reads succeeded; LoadTable tests its length.
		Return ""
	End Function

	''' <summary>
	''' The index of the export (key 0, "Documentos"): the headers of every exported document, of the
	''' enabled types only.
	''' </summary>
	''' <returns>Empty, or the message of the failed read.</returns>
	Private Function LoadExtraTables(WhereCab As String, TiposDoc As List(Of Integer)) As String
		Dim Documentos As New DataSet("Documentos")
		Dim Cabeceras As New DataTable("Cabecera")
		' With no enabled kind the read is skipped and the index holds an empty Cabecera table
		' with no columns, since an IN list needs at least one value. With only table tickets
		' enabled the filter ends " AND Documentos_Cabecera.Tipo IN (2,6)".
		If TiposDoc.Count > 0 Then
			Dim Filtro As String = String.Format("{0} AND Documentos_Cabecera.Tipo IN ({1})", WhereCab, String.Join(",", TiposDoc))
			If Not Contexto.FillTable(Cabeceras, "Serie,Tipo,Numero,Terminal,Fecha", "Documentos_Cabecera", Filtro, New List(Of SqlClient.SqlParameter), "Serie,Numero", True, True, "") Then
				Return "Error en la consulta SQL, por favor póngase en contacto con RENVEREL (TA Fill obteniendo Documentos_Cabecera)"
			End If
		End If
		Documentos.Tables.Add(Cabeceras)
		' Key 0 is added last, so it exists only when every earlier step succeeded.
		DataSetsByKind.Add(0, Documentos)
		Return ""
	End Function

	''' <summary>
	''' Holds either the table read or the error message of QueryTable; its two return paths never
	''' set both.
	''' </summary>
	Public Class LoadResult
		Public Table As DataTable : Public ErrorMessage As String
	End Class
#End Region

End Class
