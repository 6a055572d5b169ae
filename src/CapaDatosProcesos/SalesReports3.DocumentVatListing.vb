' Produces a tax listing of one terminal's documents over a date range. GenerarDatos loads the
' documents and splits each day's documents into groups. It totals base and tax per rate for each
' group into TablaGeneral, then per rate for the whole period into TablaIva. ImprimirListado
' prints a text report from those same two field tables, so GenerarDatos must fill them first.
' Groups close when the series changes, when a negative document is met with RupturaAbono on, when
' the running total reaches ImporteRuptura, and at the end of each day.
Imports CapaUtil

Partial Public Class SalesReports3

	Public Class DocumentVatListing
		Inherits ParameterListing
		Private TablaDocumentos As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
		''' <summary>
		''' Detail rows, one per used rate per group; filled by GenerarDatos and read back line by
		''' line by ImprimirListado.
		''' </summary>
		Private TablaGeneral As New DsInformes.GeneralDataTable
		''' <summary>
		''' Period summary, one row per rate; filled by GenerarDatos and read in the summary section
		''' of ImprimirListado.
		''' </summary>
		Private TablaIva As New DsInformes.IvaDataTable

#Region "GenerarDatos"

		''' <summary>
		''' Fills TablaGeneral with one row per rate per group and TablaIva with one row per rate for the whole
		''' period, then binds both to the report.
		''' </summary>
		Protected Overrides Sub GenerarDatos()
			' VB names ignore case, so this local hides the TablaDocumentos field; every
			' TablaDocumentos reference in this method, the fill included, uses this local table.
			Dim tablaDocumentos As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
			Dim fila As CapaDatos.DsDocumentos.Documentos_CabeceraRow
			Dim rupturaAbono As Boolean = False
			Dim importeRuptura As Decimal = 0
			' RupturaAbono is compared with the unquoted text True, while OpcionListar and Turno
			' are compared with quoted literals such as 'T'; ParametroSQL values are spliced into
			' the filter as they come, so they must already be SQL literals.
			If ParametroSQL("RupturaAbono") = "True" Then rupturaAbono = True
			importeRuptura = ParametroDec("ImporteRuptura")

			' LeerDocumentosPorFecha picks the date column that drives the filter, the sort, the
			' day split and the per-day Select: Fecha in Normal mode, Fecha_Sistema otherwise.
			Dim modoLectura As PrintMode = CType(CInt(ParametroSQL("LeerDocumentosPorFecha")), PrintMode)
			Dim campoFecha As String
			If modoLectura = PrintMode.Normal Then campoFecha = "Fecha" Else campoFecha = "Fecha_Sistema"

			Dim filtro As String = ""
			' The filter is built only when OpcionListar is 'T'; a Turno of 'T' leaves the shift
			' out, any other value adds a Turno condition. Otherwise the fill runs with an empty
			' filter string.
			If ParametroSQL("OpcionListar") = "'T'" Then
				If ParametroSQL("Turno") = "'T'" Then
					filtro = "Tipo = 6 AND Terminal = " & ParametroSQL("TerminalInicial") & " AND " & campoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & campoFecha & " <= " & ParametroSQL("FechaFinal")
				Else
					filtro = "Tipo = 6 AND Terminal = " & ParametroSQL("TerminalInicial") & " AND " & campoFecha & " >= " & ParametroSQL("FechaInicial") & " AND " & campoFecha & " <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno")
				End If
			End If
			' Rows arrive ordered by the date column and then Numero; the distinct-date scan below
			' relies on that order.
			Ta.FillMasivo(TablaDocumentos, "*", "Documentos_Cabecera", filtro, campoFecha & ",Numero", False, True, "")

			' numFechas stays -1 when no rows were read, so fechas stays Nothing and the per-day
			' loop below runs zero times.
			Dim numFechas As Integer = -1
			' Sentinel older than any document date, so the first row always starts a new date
			' entry.
			Dim fechaAnterior As Date = CDate("01/01/1500")
			Dim fechas() As Date = Nothing
			Dim terminal As Decimal = 0
			Dim ultimoNumero As String
			Dim primerNumero As String
			Dim numDocumentos As Integer
			Dim rango As String
			Dim porcentajes() As Decimal
			Dim bases() As Decimal
			Dim cuotas() As Decimal
			Dim usados() As Boolean
			Dim contador As Integer
			Dim acumulado As Decimal
			Dim indice As Integer
			Dim serieAnterior As String
			Dim cortarTrasDocumento As Boolean

			' Collects each distinct date once, in order, by comparing each row with the previous
			' one; the sort makes equal dates adjacent. Rows dated 3, 3, 4, 6 give fechas = {3, 4,
			' 6} and numFechas = 2.
			If modoLectura = PrintMode.Normal Then
				For Each fila In TablaDocumentos
					If fila.Fecha <> fechaAnterior Then
						fechaAnterior = fila.Fecha
						numFechas += 1
						If numFechas = 0 Then
							ReDim fechas(0)
						Else
							ReDim Preserve fechas(numFechas)
						End If
						fechas(numFechas) = fechaAnterior
					End If
				Next
			Else
				For Each fila In TablaDocumentos
					If fila.Fecha_Sistema <> fechaAnterior Then
						fechaAnterior = fila.Fecha_Sistema
						numFechas += 1
						If numFechas = 0 Then
							ReDim fechas(0)
						Else
							ReDim Preserve fechas(numFechas)
						End If
						fechas(numFechas) = fechaAnterior
					End If
				Next
			End If
			ultimoNumero = ""
			primerNumero = ""
			numDocumentos = 0
			rango = ""
			' Slot g of these four arrays holds one tax rate, its summed base and tax, and whether
			' it received anything; slots 0 to 99 are available.
			ReDim porcentajes(99)
			ReDim bases(99)
			ReDim cuotas(99)
			ReDim usados(99)
			' contador numbers TablaGeneral rows across all days and is never reset; acumulado is
			' the running document total behind the ImporteRuptura break.
			contador = 0
			acumulado = 0
			indice = 0
			serieAnterior = ""
			cortarTrasDocumento = False
			For nFecha As Integer = 0 To numFechas
				rango = ""
				numDocumentos = 0
				primerNumero = ""
				serieAnterior = ""
				' Each day's rows are re-read sorted by Serie, so documents of one series are
				' contiguous and the series break fires once per change.
				For Each fila In TablaDocumentos.Select(campoFecha & " = " & zSQL.FechaMem(fechas(nFecha)), "Serie")
					' The document is counted in acumulado before the break checks, but its
					' amounts reach the slots only after them, so every break flushes only the
					' documents before it.
					acumulado += fila.Total_Documento

					' Series change: flush the previous group under serieAnterior, which still
					' holds the old series, and restart acumulado from this document.
					If serieAnterior <> "" And serieAnterior <> fila.Serie Then
						rango = rango & "-" & ultimoNumero
						' The group's document count goes on the first used slot's row only; later
						' rows of the group get 0, so summing the column counts each document
						' once. A flush with no used slot adds no rows.
						indice = numDocumentos
						For g As Integer = 0 To 99
							If usados(g) = True Then
								contador += 1
								TablaGeneral.AddGeneralRow(contador, fechas(nFecha), bases(g), porcentajes(g), cuotas(g), terminal, 0, 0, 0, 0, 0, 0, indice, 0, 0, 0, 0, rango, primerNumero, ultimoNumero, serieAnterior, "", "", "", "", "", "")
								indice = 0
							End If
						Next

						For g As Integer = 0 To 99
							porcentajes(g) = 0
							bases(g) = 0
							cuotas(g) = 0
							usados(g) = False
						Next
						cortarTrasDocumento = False

						rango = ""
						numDocumentos = 0
						primerNumero = ""
						acumulado = fila.Total_Documento
					End If

					' Negative document with RupturaAbono on: flush what came before it and set
					' cortarTrasDocumento, so the flush after its amounts are added leaves it in a
					' group of its own.
					If rupturaAbono = True AndAlso fila.Total_Documento < 0 Then
						rango = rango & "-" & ultimoNumero
						indice = numDocumentos
						For g As Integer = 0 To 99
							If usados(g) = True Then
								contador += 1
								TablaGeneral.AddGeneralRow(contador, fechas(nFecha), bases(g), porcentajes(g), cuotas(g), terminal, 0, 0, 0, 0, 0, 0, indice, 0, 0, 0, 0, rango, primerNumero, ultimoNumero, serieAnterior, "", "", "", "", "", "")
								indice = 0
							End If
						Next
						For g As Integer = 0 To 99
							porcentajes(g) = 0
							bases(g) = 0
							cuotas(g) = 0
							usados(g) = False
						Next
						cortarTrasDocumento = True

						rango = ""
						numDocumentos = 0
						primerNumero = ""
						acumulado = fila.Total_Documento
					End If


					' Amount break, active only when ImporteRuptura is positive. With
					' ImporteRuptura 100 and totals 40, 50, 30, acumulado goes 40, 90, 120; at the
					' third document the first two are flushed and acumulado restarts at 30, so
					' the third opens the next group.
					If acumulado >= importeRuptura And importeRuptura > 0 Then
						rango = rango & "-" & ultimoNumero
						indice = numDocumentos
						For g As Integer = 0 To 99
							If usados(g) = True Then
								contador += 1
								TablaGeneral.AddGeneralRow(contador, fechas(nFecha), bases(g), porcentajes(g), cuotas(g), terminal, 0, 0, 0, 0, 0, 0, indice, 0, 0, 0, 0, rango, primerNumero, ultimoNumero, serieAnterior, "", "", "", "", "", "")
								indice = 0
							End If
						Next
						For g As Integer = 0 To 99
							porcentajes(g) = 0
							bases(g) = 0
							cuotas(g) = 0
							usados(g) = False
						Next
						cortarTrasDocumento = False

						rango = ""
						numDocumentos = 0
						primerNumero = ""
						acumulado = fila.Total_Documento
					End If


					' Slot lookup for each nonzero base: the first slot whose rate equals this one
					' is reused; if none matches, indice ends one past the last slot with a
					' nonzero base. With slots 21 (base 100) and 10 (base 50), rate 4 matches
					' neither, slots 0 and 1 push indice to 2, and empty slots leave it there.
					If fila.Base1 <> 0 Then
						indice = 0
						For t1 = 0 To 99
							If porcentajes(t1) = fila.IVA1 Then
								indice = t1
								Exit For
							Else
								If bases(t1) <> 0 Then
									indice = t1 + 1
								End If
							End If
						Next
						porcentajes(indice) = fila.IVA1
						bases(indice) += fila.Base1
						cuotas(indice) += fila.Importe_IVA1
						usados(indice) = True
					End If
					' Same lookup for the second pair; the five blocks differ only in which base,
					' rate and tax columns they read.
					If fila.Base2 <> 0 Then
						indice = 0
						For t2 = 0 To 99
							If porcentajes(t2) = fila.IVA2 Then
								indice = t2
								Exit For
							Else
								If bases(t2) <> 0 Then
									indice = t2 + 1
								End If
							End If
						Next
						porcentajes(indice) = fila.IVA2
						bases(indice) += fila.Base2
						cuotas(indice) += fila.Importe_IVA2
						usados(indice) = True
					End If
					If fila.Base3 <> 0 Then
						indice = 0
						For t3 = 0 To 99
							If porcentajes(t3) = fila.IVA3 Then
								indice = t3
								Exit For
							Else
								If bases(t3) <> 0 Then
									indice = t3 + 1
								End If
							End If
						Next
						porcentajes(indice) = fila.IVA3
						bases(indice) += fila.Base3
						cuotas(indice) += fila.Importe_IVA3
						usados(indice) = True
					End If
					If fila.Base4 <> 0 Then
						indice = 0
						For t4 = 0 To 99
							If porcentajes(t4) = fila.IVA4 Then
								indice = t4
								Exit For
							Else
								If bases(t4) <> 0 Then
									indice = t4 + 1
								End If
							End If
						Next
						porcentajes(indice) = fila.IVA4
						bases(indice) += fila.Base4
						cuotas(indice) += fila.Importe_IVA4
						usados(indice) = True
					End If
					If fila.Base5 <> 0 Then
						indice = 0
						For t5 = 0 To 99
							If porcentajes(t5) = fila.IVA5 Then
								indice = t5
								Exit For
							Else
								If bases(t5) <> 0 Then
									indice = t5 + 1
								End If
							End If
						Next
						porcentajes(indice) = fila.IVA5
						bases(indice) += fila.Base5
						cuotas(indice) += fila.Importe_IVA5
						usados(indice) = True
					End If
					' rango starts as the group's first document number and gets "-" plus the last
					' number appended at flush time, so numbers 120 and 135 give 120-135.
					If rango = "" Then rango = fila.Numero_Documento
					If primerNumero = "" Then primerNumero = fila.Numero_Documento
					numDocumentos = numDocumentos + 1
					ultimoNumero = fila.Numero_Documento
					serieAnterior = fila.Serie
					' terminal keeps the latest row's value and is written on every row flushed
					' afterwards.
					terminal = fila.Terminal

					' Set only by the negative-document break: this document is flushed alone, and
					' acumulado restarts at 0 because the next document has not been counted yet.
					If cortarTrasDocumento = True Then
						rango = rango & "-" & ultimoNumero
						indice = numDocumentos
						For g As Integer = 0 To 99
							If usados(g) = True Then
								contador += 1
								TablaGeneral.AddGeneralRow(contador, fechas(nFecha), bases(g), porcentajes(g), cuotas(g), terminal, 0, 0, 0, 0, 0, 0, indice, 0, 0, 0, 0, rango, primerNumero, ultimoNumero, serieAnterior, "", "", "", "", "", "")
								indice = 0
							End If
						Next
						For g As Integer = 0 To 99
							porcentajes(g) = 0
							bases(g) = 0
							cuotas(g) = 0
							usados(g) = False
						Next
						rango = ""
						numDocumentos = 0
						primerNumero = ""
						acumulado = 0
					End If

					cortarTrasDocumento = False
				Next
				' End of day: flush the last open group and clear the slots and acumulado, so no
				' group spans two dates.
				rango = rango & "-" & ultimoNumero
				indice = numDocumentos
				For g As Integer = 0 To 99
					If usados(g) = True Then
						contador += 1
						TablaGeneral.AddGeneralRow(contador, fechas(nFecha), bases(g), porcentajes(g), cuotas(g), terminal, 0, 0, 0, 0, 0, 0, indice, 0, 0, 0, 0, rango, primerNumero, ultimoNumero, serieAnterior, "", "", "", "", "", "")
						indice = 0
					End If
				Next
				For g As Integer = 0 To 99
					porcentajes(g) = 0
					bases(g) = 0
					cuotas(g) = 0
					usados(g) = False
				Next
				acumulado = 0
			Next
			' The slots are cleared again and reused for the period summary.
			For g As Integer = 0 To 99
				porcentajes(g) = 0
				bases(g) = 0
				cuotas(g) = 0
				usados(g) = False
			Next

			Dim terminalResumen As Decimal = 0
			' Second pass over every row, with no grouping or day split: the same slot lookup
			' totals each rate over the whole period.
			For Each fila In TablaDocumentos.Rows
				If fila.Base1 <> 0 Then
					indice = 0
					For t1 = 0 To 99
						If porcentajes(t1) = fila.IVA1 Then
							indice = t1
							Exit For
						Else
							If bases(t1) <> 0 Then
								indice = t1 + 1
							End If
						End If
					Next
					porcentajes(indice) = fila.IVA1
					bases(indice) += fila.Base1
					cuotas(indice) += fila.Importe_IVA1
					usados(indice) = True
				End If
				If fila.Base2 <> 0 Then
					indice = 0
					For t2 = 0 To 99
						If porcentajes(t2) = fila.IVA2 Then
							indice = t2
							Exit For
						Else
							If bases(t2) <> 0 Then
								indice = t2 + 1
							End If
						End If
					Next
					porcentajes(indice) = fila.IVA2
					bases(indice) += fila.Base2
					cuotas(indice) += fila.Importe_IVA2
					usados(indice) = True
				End If
				If fila.Base3 <> 0 Then
					indice = 0
					For t3 = 0 To 99
						If porcentajes(t3) = fila.IVA3 Then
							indice = t3
							Exit For
						Else
							If bases(t3) <> 0 Then
								indice = t3 + 1
							End If
						End If
					Next
					porcentajes(indice) = fila.IVA3
					bases(indice) += fila.Base3
					cuotas(indice) += fila.Importe_IVA3
					usados(indice) = True
				End If
				If fila.Base4 <> 0 Then
					indice = 0
					For t4 = 0 To 99
						If porcentajes(t4) = fila.IVA4 Then
							indice = t4
							Exit For
						Else
							If bases(t4) <> 0 Then
								indice = t4 + 1
							End If
						End If
					Next
					porcentajes(indice) = fila.IVA4
					bases(indice) += fila.Base4
					cuotas(indice) += fila.Importe_IVA4
					usados(indice) = True
				End If
				If fila.Base5 <> 0 Then
					indice = 0
					For t5 = 0 To 99
						If porcentajes(t5) = fila.IVA5 Then
							indice = t5
							Exit For
						Else
							If bases(t5) <> 0 Then
								indice = t5 + 1
							End If
						End If
					Next
					porcentajes(indice) = fila.IVA5
					bases(indice) += fila.Base5
					cuotas(indice) += fila.Importe_IVA5
					usados(indice) = True
				End If
				terminalResumen = fila.Terminal
			Next
			' Each used slot's index becomes the first field of its TablaIva row; the date is
			' zSQL.FechaMinima and the terminal is the last row's.
			For t1 = 0 To 99
				If usados(t1) = True Then
					TablaIva.AddIvaRow(t1, zSQL.FechaMinima, porcentajes(t1), bases(t1), cuotas(t1), 0, 0, 0, " ", " ", " ", terminalResumen)
				End If
			Next

			' Both tables are complete before binding; the summary is bound under the name
			' ResumenIva.
			EnlazarListado(TablaGeneral)
			EnlazarSublistado("ResumenIva", TablaIva)
		End Sub

#End Region


#Region "Impresión"

		''' <summary>
		''' Prints the report from the field tables filled by GenerarDatos: an optional company
		''' header, the parameter block, one line per TablaGeneral row with a day header, grand
		''' totals and the per-rate summary.
		''' </summary>
		Protected Overrides Sub ImprimirListado(vt As CapaUtil.zClsListado.VarTrabajo, config As PrintSettings, impresion As CapaUtil.zClsImpresionGeneral)
			Dim fechaAnterior As Date = CDate("01/01/1500")
			Dim linea As CapaDatosProcesos.DsInformes.GeneralRow
			Dim col1 As String
			Dim col4, numtickets As String
			Dim totalBase As Decimal
			Dim totalCuota As Decimal
			Dim iva() As Decimal
			Dim base() As Decimal
			Dim cuota() As Decimal
			Dim desciva() As String
			Dim col2 As String, col3 As String
			Dim nDispositivoPPal As Integer = 0
			Dim numerar As Boolean = False

			' HayQueNumerar decides whether a listing number is fetched for the terminal and
			' printed.
			If CBool(ParametroSQL("HayQueNumerar")) Then numerar = True

			vt.Ancho = CInt(config.Impresora.Ancho_Caracteres)
			' Width floor of 56 characters; the detail line is 42 wide (10+1+5+1+9+1+10+1+4), so
			' it fits any accepted width, while centred lines and vt.Ralla follow the printer
			' width.
			If vt.Ancho < 56 Then vt.Ancho = 56
			vt.Ralla = New String("-"c, vt.Ancho)

			' The four company lines print only when the company name is not empty.
			If CStr(Parametro("ParamNombreEmp")) <> "" Then
				col1 = zFormatStr.sString(CStr(Parametro("ParamNombreEmp")), vt.Ancho, zFormatStr.TipoAlineado.Centro)
				impresion.EscribirTexto(col1)
				col1 = zFormatStr.sString(CStr(Parametro("ParamDireccionEmp")), vt.Ancho, zFormatStr.TipoAlineado.Centro)
				impresion.EscribirTexto(col1)
				col1 = zFormatStr.sString(CStr(Parametro("ParamPoblacionEmp")), vt.Ancho, zFormatStr.TipoAlineado.Centro)
				impresion.EscribirTexto(col1)
				col1 = zFormatStr.sString(CStr(Parametro("ParamNifEmp")), vt.Ancho, zFormatStr.TipoAlineado.Centro)
				impresion.EscribirTexto(col1)
				impresion.EscribirTexto(" ")
			End If


			totalBase = 0
			totalCuota = 0
			ReDim iva(999)
			ReDim base(999)
			ReDim cuota(999)
			ReDim desciva(999)

			impresion.EscribirTexto(TituloListado)
			impresion.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
			impresion.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
			impresion.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)
			impresion.EscribirTexto(Traducs.Traducs.Traduc(4270) & CStr(Parametro("TerminalInicial")))
			impresion.EscribirTexto(CStr(Parametro("DescTermIni")))
			If MostrarHoraImpresion Then impresion.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)
			If numerar Then
				' Called only when numbering is on, with TerminalInicial converted to Decimal.
				nDispositivoPPal = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
				impresion.EscribirTexto(Traducs.Traducs.Traduc(5897) & CStr(nDispositivoPPal))
			End If


			impresion.EscribirTexto(vt.Ralla)
			impresion.EscribirTexto(Traducs.Traducs.Traduc(3369).ToUpper & "      " & Traducs.Traducs.Traduc(6543))
			' Caption spacing is fixed to sit over the fixed-width detail columns below.
			col4 = Traducs.Traducs.Traduc(4068) & "           %       " & NombreImpuesto & "      " & Traducs.Traducs.Traduc(3777) & " N.D."
			impresion.EscribirTexto(col4)
			impresion.EscribirTexto(vt.Ralla)

			For Each linea In TablaGeneral
				' TablaGeneral rows are in date order, so the day header prints once per date.
				If linea.Fecha <> fechaAnterior Then
					col1 = zFormatStr.sFecha(linea.Fecha, zFormatStr.TipoFecha.SoloFecha, Nothing, 10, zFormatStr.TipoAlineado.Izquierda)
					' Cadena1 is printed beside the date, padded or cut to 40 characters.
					col2 = zFormatStr.sString(linea.Cadena1, 40, zFormatStr.TipoAlineado.Izquierda)
					impresion.EscribirTexto(col1 & " " & col2)
				End If
				' Detail columns: Numerico1 (10 wide), Numerico2 (5), Numerico3 (9), Numerico1 +
				' Numerico3 as the line total (10), and NumericoInt1 with no decimals (4).
				col1 = zFormatStr.sDecimal(linea.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
				col2 = zFormatStr.sDecimal(linea.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Derecha)
				col3 = zFormatStr.sDecimal(linea.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
				col4 = zFormatStr.sDecimal((linea.Numerico1 + linea.Numerico3), zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
				numtickets = zFormatStr.sDecimal(linea.NumericoInt1, zFormatStr.TipoDecimales.Basico, 0, True, False, 4, zFormatStr.TipoAlineado.Derecha)
				impresion.EscribirTexto(col1 & " " & col2 & " " & col3 & " " & col4 & " " & numtickets)
				' Every detail row is added, so the totals cover all groups on all days.
				totalBase += linea.Numerico1
				totalCuota += linea.Numerico3
				fechaAnterior = linea.Fecha
			Next
			impresion.EscribirTexto(vt.Ralla)

			Dim total As Decimal = totalBase + totalCuota
			col1 = zFormatStr.sDecimal(totalBase, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
			col2 = zFormatStr.sDecimal(totalCuota, zFormatStr.TipoDecimales.Basico, 2, True, False, 9, zFormatStr.TipoAlineado.Derecha)
			col3 = zFormatStr.sDecimal(total, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
			' Seven spaces cover the separator, the 5-wide percent column and the next separator,
			' so base, tax and total line up under their detail columns.
			impresion.EscribirTexto(col1 & "       " & col2 & " " & col3)
			impresion.EscribirTexto(vt.Ralla)
			impresion.EscribirTexto(zFormatStr.sString(Traducs.Traducs.Traduc(6121) & NombreImpuesto, vt.Ancho, zFormatStr.TipoAlineado.Centro))
			impresion.EscribirTexto(" ")
			impresion.EscribirTexto("% " & AbreviaturaImpuesto & "       " & Traducs.Traducs.Traduc(4068) & "      " & Traducs.Traducs.Traduc(6122) & " " & NombreImpuesto)
			' Summary lines come from TablaIva: rate, base and VAT per rate for the whole period.
			For Each lin2 As CapaDatosProcesos.DsInformes.IvaRow In TablaIva
				' Summary rows print Numerico1 left-aligned in 5 characters, then Numerico2 and
				' Numerico3 right-aligned in 10 each.
				col1 = zFormatStr.sDecimal(lin2.Numerico1, zFormatStr.TipoDecimales.Basico, 2, True, False, 5, zFormatStr.TipoAlineado.Izquierda)
				col2 = zFormatStr.sDecimal(lin2.Numerico2, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
				col3 = zFormatStr.sDecimal(lin2.Numerico3, zFormatStr.TipoDecimales.Basico, 2, True, False, 10, zFormatStr.TipoAlineado.Derecha)
				impresion.EscribirTexto(col1 & "    " & col2 & "     " & col3)
			Next
			impresion.EscribirTexto(vt.Ralla)
			impresion.EscribirTexto(" ")
			impresion.EscribirTexto(" ")
			' Closing text, centred across the full printer width.
			col1 = zFormatStr.sString(Traducs.Traducs.Traduc(5900), vt.Ancho, zFormatStr.TipoAlineado.Centro)
			impresion.EscribirTexto(col1)

		End Sub

#End Region

	End Class

End Class
