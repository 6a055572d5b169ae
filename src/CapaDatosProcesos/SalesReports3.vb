' Builds and prints a closing report that groups sales documents by the employee who closed them.
' GenerarDatos turns the listing parameters into a filter and loads the matching document headers
' and payment rows. For each employee it then sums payments by payment method into
' DsImpuestosAcumuladosFp, adding a difference row when the payments do not match the document
' totals. ImprimirListado reads the same fields and walks the headers in employee order. For each
' employee it prints that employee's documents, then their payment-method rows, document count and
' amount.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zFormatStr

Partial Public Class SalesReports3

	Partial Public Class EmployeeClosingListing
		Inherits ParameterListing
		''' <summary>
		''' Document headers filled by GenerarDatos and read again by ImprimirListado, which
		''' re-sorts them by Empleado_Cierre and Numero_Documento.
		''' </summary>
		Private DtDocCabe As New DsInformesPuente.DtDocCabeDataTable
		Private DtCamareros As New CapaDatos.DsCamareros.CamarerosDataTable
		''' <summary>
		''' Per-employee summary rows, one for each payment code found plus code 100 for a mismatch;
		''' the last AddFpRow argument, read back as Terminal when printing, is the employee code.
		''' </summary>
		Private DsImpuestosAcumuladosFp As New DsInformes.FpDataTable

		Protected Overrides Sub GenerarDatos()

			Dim Fila As DsInformesPuente.DtDocCabeRow
			Dim Condicion As String = ""
			' Indexed by payment code, so valid codes are 0 to 99; Convert.ToInt32 on a larger
			' Forma_Pago throws IndexOutOfRangeException. The report loops start at 1, so index 0
			' is never output.
			Dim DatosAcumulador(99) As Decimal
			Dim DescrAcumulador(99) As String
			Dim ContadorAcumulador(99) As Integer
			Dim PagosAcumulador(99) As Decimal
			Dim DsFormasPago As New DsFormasDePago.FormasDePagoDataTable
			Dim DsImportesPagos As New DsInformesPuente.DtFormasPagoNuevoDataTable
			Dim Total As Decimal = 0
			Dim Total_Pagos As Decimal = 0
			' Holds the current employee code (Empleado_Cierre), not a terminal number, in both
			' methods.
			Dim ContrTerm As Decimal = 0
			Dim HayEmpleado As Boolean = False
			Dim EmpleadoIni As Integer = ParametroInt("EmpleadoInicial")
			Dim EmpleadoFin As Integer = ParametroInt("EmpleadoFinal")

			' ParametroSQL returns quoted literals, hence the "'T'" comparisons. If OpcionListar
			' is none of T, L or G, Condicion stays empty. Document types 3 and 4 are excluded in
			' every branch.
			If ParametroSQL("OpcionListar") = "'T'" Then
				If ParametroSQL("Turno") = "'T'" Then
					' Turno 'T' means all shifts, so no Turno clause is added.
					Condicion = "Tipo <> 3 AND Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Empleado_Cierre >= " & EmpleadoIni & " AND Empleado_Cierre <= " & EmpleadoFin
				Else
					Condicion = "Tipo <> 3 AND Tipo <> 4 AND Terminal >= " & ParametroSQL("TerminalInicial") & " AND Terminal <= " & ParametroSQL("TerminalFinal") & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Empleado_Cierre >= " & EmpleadoIni & " AND Empleado_Cierre <= " & EmpleadoFin
				End If
			End If

			If ParametroSQL("OpcionListar") = "'L'" Then
				' The concatenation below has no space after "AND", so this filter text must start
				' with a space, as the " (Terminal = 0) " replacement does.
				Dim NumerosDeTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

				' An empty list would leave "()" inside the WHERE clause; Terminal = 0 takes its
				' place so the condition stays well formed.
				If NumerosDeTerminales.Trim = "()" Then
					NumerosDeTerminales = " (Terminal = 0) "
				End If

				If ParametroSQL("Turno") = "'T'" Then
					Condicion = "Tipo <> 3 AND Tipo <> 4 AND" & NumerosDeTerminales & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Empleado_Cierre >= " & EmpleadoIni & " AND Empleado_Cierre <= " & EmpleadoFin
				Else
					Condicion = "Tipo <> 3 AND Tipo <> 4 AND" & NumerosDeTerminales & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Empleado_Cierre >= " & EmpleadoIni & " AND Empleado_Cierre <= " & EmpleadoFin
				End If
			End If

			If ParametroSQL("OpcionListar") = "'G'" Then
				' Same pattern as the L option, but the terminal list comes from the group filter
				' builder.
				Dim NumerosGruposdeTerminales As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "")

				If NumerosGruposdeTerminales.Trim = "()" Then
					NumerosGruposdeTerminales = " (Terminal = 0) "
				End If

				If ParametroSQL("Turno") = "'T'" Then
					Condicion = "Tipo <> 3 AND Tipo <> 4 AND" & NumerosGruposdeTerminales & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Empleado_Cierre >= " & EmpleadoIni & " AND Empleado_Cierre <= " & EmpleadoFin
				Else
					Condicion = "Tipo <> 3 AND Tipo <> 4 AND" & NumerosGruposdeTerminales & " AND Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Turno = " & ParametroSQL("Turno") & " AND Empleado_Cierre >= " & EmpleadoIni & " AND Empleado_Cierre <= " & EmpleadoFin
				End If
			End If

			' Ordered by Empleado_Cierre so each employee's documents are contiguous, which the
			' change detection in the loop below depends on.
			Ta.FillMasivo(DtDocCabe,
				"Serie,Numero,Numero_Documento,Fecha,Hora_Cierre,Empleado_Cierre,Total_Con_Propina,Comensales",
				"Documentos_Cabecera",
				Condicion,
				"Empleado_Cierre,Numero"
			)

			' All payment methods, used only to look up a description by code.
			Ta.FillMasivo(DsFormasPago, "*", "FormasDePago")

			'Leemos todos los pagos de la condicion

			DsImportesPagos = DocumentoVenta.Obtener_Filas_FormasPago_Nuevo(Condicion)

			Total = 0
			Total_Pagos = 0
			ContrTerm = 0

			'Recorremos todos los documentos y para cada uno
			'cargamos los pagos que hay por Forma de pago, obtenidos antes de consulta SQL.
			For Each Fila In DtDocCabe.Rows
				' When the employee changes, the finished employee's payments are summed before
				' the current row's amount is added. HayEmpleado is False until the first row has been
				' read.
				If HayEmpleado And Not Fila.Empleado_Cierre = ContrTerm Then

					' On an employee change, ContrTerm still holds the finished employee, whose
					' payments are picked out of the rows loaded once above.
					For Each FilaPago As DsInformesPuente.DtFormasPagoNuevoRow In DsImportesPagos.Select("Empleado_Cierre =" & ContrTerm)

						' Stores the code itself, so a value above zero marks that code as used
						' for the output loop.
						DatosAcumulador(Convert.ToInt32(FilaPago.Forma_Pago)) = FilaPago.Forma_Pago
						Dim FilaDescrPago As String = ""

						' If several rows match, the last one wins; if none match, the description
						' stays empty.
						For Each FilaFormaPago As DsFormasDePago.FormasDePagoRow In DsFormasPago.Select("Codigo = '" & FilaPago.Forma_Pago & "'")
							FilaDescrPago = FilaFormaPago.Descripcion
						Next

						DescrAcumulador(Convert.ToInt32(FilaPago.Forma_Pago)) = FilaDescrPago
						ContadorAcumulador(Convert.ToInt32(FilaPago.Forma_Pago)) += 1
						PagosAcumulador(Convert.ToInt32(FilaPago.Forma_Pago)) += FilaPago.Importe_Pago
						Total_Pagos += FilaPago.Importe_Pago
					Next

					' Example: employee 5 paid 10 and 15 with code 1 and 20 with code 3, giving
					' rows (1, count 2, 25) and (3, count 1, 20), both tagged with employee 5.
					For i As Integer = 1 To 99
						If DatosAcumulador(i) > 0 Then
							DsImpuestosAcumuladosFp.AddFpRow(CDec(i), zSQL.FechaMinima, DatosAcumulador(i), PagosAcumulador(i), 0, ContadorAcumulador(i), 0, 0, DescrAcumulador(i), " ", " ", ContrTerm)
						End If
					Next

					' Example: documents total 60 but payments total 45, so a code-100 row
					' labelled with text 5889 carries 15. If payments exceed the documents, the
					' amount is negative.
					If Not Total_Pagos = Total Then
						Dim Devol As Decimal = Total - Total_Pagos
						DsImpuestosAcumuladosFp.AddFpRow(100, zSQL.FechaMinima, 0, Devol, 0, 0, 0, 0, Traducs.Traducs.Traduc(5889), " ", " ", ContrTerm)
					End If

					Total = 0
					Total_Pagos = 0

					' Resets only indexes 1 to 99, matching the range the output loop reads.
					For i As Integer = 1 To 99
						DatosAcumulador(i) = 0
						DescrAcumulador(i) = ""
						ContadorAcumulador(i) = 0
						PagosAcumulador(i) = 0
					Next

				End If

				' Added after the flush, so the current document counts toward the new employee,
				' not the one just closed.
				Total += Fila.Total_Con_Propina
				ContrTerm = Fila.Empleado_Cierre
				HayEmpleado = True
			Next

			' Flushes the last employee after the loop. If no header was read, this still runs
			' with ContrTerm 0.
			For Each FilaPago As DsInformesPuente.DtFormasPagoNuevoRow In DsImportesPagos.Select("Empleado_Cierre =" & ContrTerm)

				DatosAcumulador(Convert.ToInt32(FilaPago.Forma_Pago)) = FilaPago.Forma_Pago
				Dim FilaDescrPago As String = ""

				For Each FilaFormaPago As DsFormasDePago.FormasDePagoRow In DsFormasPago.Select("Codigo = '" & FilaPago.Forma_Pago & "'")
					FilaDescrPago = FilaFormaPago.Descripcion
				Next

				DescrAcumulador(Convert.ToInt32(FilaPago.Forma_Pago)) = FilaDescrPago
				ContadorAcumulador(Convert.ToInt32(FilaPago.Forma_Pago)) += 1
				PagosAcumulador(Convert.ToInt32(FilaPago.Forma_Pago)) += FilaPago.Importe_Pago
				Total_Pagos += FilaPago.Importe_Pago
			Next

			For i As Integer = 1 To 99
				If DatosAcumulador(i) > 0 Then
					DsImpuestosAcumuladosFp.AddFpRow(CDec(i), zSQL.FechaMinima, DatosAcumulador(i), PagosAcumulador(i), 0, ContadorAcumulador(i), 0, 0, DescrAcumulador(i), " ", " ", ContrTerm)
				End If
			Next

			If Not Total_Pagos = Total Then
				Dim Devol As Decimal = Total - Total_Pagos
				DsImpuestosAcumuladosFp.AddFpRow(100, zSQL.FechaMinima, 0, Devol, 0, 0, 0, 0, Traducs.Traducs.Traduc(5889), " ", " ", ContrTerm)
			End If

			' Employee table, ordered by Codigo, bound as a sublisting next to the headers and the
			' payment summary.
			Ta.FillMasivo(DtCamareros, "*", "Camareros", "", "Codigo")

			EnlazarListado(DtDocCabe)
			EnlazarSublistado("Empleado", DtCamareros)
			EnlazarSublistado("FormasDePago", DsImpuestosAcumuladosFp)
		End Sub

		Protected Overrides Sub ImprimirListado(VarTrabajo As zClsListado.VarTrabajo, ImpresoraLayout As PrintSettings, Imp As zClsImpresionGeneral)

			Dim FilaCabecera As DsInformesPuente.DtDocCabeRow

			Dim FilaD As DsInformes.FpRow

			Dim Textos As String
			Dim Textos2 As String
			Dim Textos3 As String
			Dim Textos4 As String
			Dim NumerarCierres As Boolean

			' Parameters are read with Parametro below, and with ParametroSQL here.
			If CBool(ParametroSQL("HayQueNumerar")) = True Then
				NumerarCierres = True
			End If

			VarTrabajo.Ancho = ImpresoraLayout.Impresora.Ancho_Caracteres

			' Keeps a minimum of 56 columns whatever the printer reports, so the fixed-width lines
			' below fit.
			If VarTrabajo.Ancho < 56 Then VarTrabajo.Ancho = 56

			VarTrabajo.Ralla = New String("-"c, VarTrabajo.Ancho)

			If Parametro("ParamNombreEmp") <> "" Then
				Textos = sString(Parametro("ParamNombreEmp"), VarTrabajo.Ancho, TipoAlineado.Centro)
				Imp.EscribirTexto(Textos)
				Textos = sString(Parametro("ParamDireccionEmp"), VarTrabajo.Ancho, TipoAlineado.Centro)
				Imp.EscribirTexto(Textos)
				Textos = sString(Parametro("ParamPoblacionEmp"), VarTrabajo.Ancho, TipoAlineado.Centro)
				Imp.EscribirTexto(Textos)
				Textos = sString(Parametro("ParamNifEmp"), VarTrabajo.Ancho, TipoAlineado.Centro)
				Imp.EscribirTexto(Textos)
				Imp.EscribirTexto(" ")
			End If

			Imp.EscribirTexto(TituloListado)


			Imp.EscribirTexto(Traducs.Traducs.Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))

			Imp.EscribirTexto(Traducs.Traducs.Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))

			Imp.EscribirTexto(Traducs.Traducs.Traduc(5891) & Parametro("Turno").ToString)
			' Parametro returns the raw value, so these comparisons have no quotes, unlike those
			' in GenerarDatos.
			If Parametro("OpcionListar") = "T" Then
				Imp.EscribirTexto(Traducs.Traducs.Traduc(5892) & Parametro("TerminalInicial"))
				Imp.EscribirTexto(Parametro("DescTermIni"))
				Imp.EscribirTexto(Traducs.Traducs.Traduc(5893) & Parametro("TerminalFinal"))
				Imp.EscribirTexto(Parametro("DescTermFin"))
			End If

			If Parametro("OpcionListar") = "L" Then
				Imp.EscribirTexto(Traducs.Traducs.Traduc(5894) & Parametro("TerminalInicial"))
				Imp.EscribirTexto(Parametro("DescTermIni"))
				Imp.EscribirTexto(Traducs.Traducs.Traduc(5895) & Parametro("TerminalFinal"))
				Imp.EscribirTexto(Parametro("DescTermFin"))
			End If

			If Parametro("OpcionListar") = "G" Then	   'Cierre Caja por grupos de terminales
				Imp.EscribirTexto(Traducs.Traducs.Traduc(13613) & Parametro("TerminalInicial"))
				Imp.EscribirTexto(Parametro("DescTermIni"))
				Imp.EscribirTexto(Traducs.Traducs.Traduc(13614) & Parametro("TerminalFinal"))
				Imp.EscribirTexto(Parametro("DescTermFin"))
			End If
			If MostrarHoraImpresion Then Imp.EscribirTexto(Traducs.Traducs.Traduc(5896) & Date.Now.ToLongTimeString)

			If NumerarCierres = True Then
				' The number is requested for TerminalInicial only, whatever terminal range or
				' option was chosen.
				Dim NumCierreDia As Integer = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))

				Imp.EscribirTexto(Traducs.Traducs.Traduc(5897) & NumCierreDia)
			End If

			Dim Contador As Integer = 0
			Dim Importe As Decimal = 0
			Dim ContrTerm As Decimal = 0	'contador terminal.
			Dim HayEmpleado As Boolean = False

			' Sorting by Empleado_Cierre keeps each employee's documents together; within an
			' employee they are ordered by Numero_Documento, not Numero as loaded.
			For Each FilaCabecera In Me.DtDocCabe.Select("", "Empleado_Cierre,Numero_Documento")

				' HayEmpleado is False only before the first row, so the first employee's header is
				' printed here. Later headers are printed inside the change block below.
				If Not HayEmpleado Then

					Imp.EscribirTexto(VarTrabajo.Ralla)

					Textos = sDecimal(FilaCabecera.Empleado_Cierre, TipoDecimales.Basico, , True, , 6, TipoAlineado.Izquierda)
					Textos2 = sString(EmployeeMaintenance.ObtenerNombreEmpleado(FilaCabecera.Empleado_Cierre), 30)
					Imp.EscribirTexto(Textos & " " & Textos2)

					Imp.EscribirTexto(VarTrabajo.Ralla)

					Imp.EscribirTexto(Traducs.Traducs.Traduc(4265) & "               " + Traducs.Traducs.Traduc(3369).ToUpper + "  " + Traducs.Traducs.Traduc(4389).ToUpper + "   " + Traducs.Traducs.Traduc(3370).ToUpper)
					Imp.EscribirTexto(VarTrabajo.Ralla)
				End If


				' Closes the previous employee: their payment rows, document count and amount are
				' printed, the counters are reset, and then the new employee's header is printed.
				' These column titles are printed without ToUpper, unlike the first header.
				If HayEmpleado And Not ContrTerm = FilaCabecera.Empleado_Cierre Then

					Imp.EscribirTexto(VarTrabajo.Ralla)

					' Terminal holds the employee code stored by GenerarDatos, so this picks the
					' finished employee's payment rows, including any code-100 difference row.
					For Each FilaD In Me.DsImpuestosAcumuladosFp
						If FilaD.Terminal = ContrTerm Then
							Textos = sDecimal(FilaD.NumericoInt1, TipoDecimales.Basico, , True, , 5, TipoAlineado.Derecha)
							Textos2 = sDecimal(FilaD.Numerico1, TipoDecimales.Basico, 0, True, False, 2, TipoAlineado.Izquierda)
							Textos3 = sString(FilaD.Cadena1, 15, TipoAlineado.Izquierda)
							Textos4 = sDecimal(FilaD.Numerico2, 6, 2, True, False, 10, TipoAlineado.Derecha)
							Imp.EscribirTexto("(" & Textos & ")" + " " + Textos2 + " " + Textos3 + " " + Textos4)
						End If
					Next

					Imp.EscribirTexto(VarTrabajo.Ralla)


					Textos = sString(Traducs.Traducs.Traduc(5898), 20, TipoAlineado.Izquierda)
					Textos2 = sDecimal(Contador, TipoDecimales.Basico, , True, , 10, TipoAlineado.Derecha)
					Imp.EscribirTexto(Textos & " " & Textos2)

					Textos = sString(Traducs.Traducs.Traduc(5899), 20, TipoAlineado.Izquierda)
					Textos2 = sDecimal(Importe, 6, 2, True, False, 10, TipoAlineado.Derecha)
					Imp.EscribirTexto(Textos & " " & Textos2)
					Imp.EscribirTexto(VarTrabajo.Ralla)

					Contador = 0
					Importe = 0

					Imp.EscribirTexto(" ")
					Imp.EscribirTexto(" ")

					Imp.EscribirTexto(VarTrabajo.Ralla)

					Textos = sDecimal(FilaCabecera.Empleado_Cierre, TipoDecimales.Basico, , True, , 6, TipoAlineado.Izquierda)
					Textos2 = sString(EmployeeMaintenance.ObtenerNombreEmpleado(FilaCabecera.Empleado_Cierre), 30, TipoAlineado.Izquierda)
					Imp.EscribirTexto(Textos & " " & Textos2)
					Imp.EscribirTexto(VarTrabajo.Ralla)

					Imp.EscribirTexto(Traducs.Traducs.Traduc(4265) & "               " + Traducs.Traducs.Traduc(3369) + "  " + Traducs.Traducs.Traduc(4389) + "   " + Traducs.Traducs.Traduc(3370))
					Imp.EscribirTexto(VarTrabajo.Ralla)
				End If

				' Each document prints as number, date, closing time and total, and also feeds
				' Contador and Importe for the employee summary.
				Textos = sString(FilaCabecera.Numero_Documento, 18, TipoAlineado.Izquierda)
				Textos2 = sFecha(FilaCabecera.Fecha, TipoFecha.SoloFecha, , 10, TipoAlineado.Derecha)
				Textos3 = sFecha(FilaCabecera.Hora_Cierre, TipoFecha.SoloMinSec, , 5, TipoAlineado.Izquierda)
				Textos4 = sDecimal(FilaCabecera.Total_Con_Propina, 6, 2, True, False, 9, TipoAlineado.Derecha)
				Imp.EscribirTexto(Textos + " " + Textos2 + " " + Textos3 + " " + Textos4)
				Contador += 1

				Importe += FilaCabecera.Total_Con_Propina
				ContrTerm = FilaCabecera.Empleado_Cierre
				HayEmpleado = True

			Next

			' The last employee has no following change to trigger its summary, so it is printed
			' here. The block is skipped when no document was listed.
			If HayEmpleado Then
				Imp.EscribirTexto(VarTrabajo.Ralla)

				For Each FilaD In DsImpuestosAcumuladosFp
					If FilaD.Terminal = ContrTerm Then
						Textos = sDecimal(FilaD.NumericoInt1, TipoDecimales.Basico, , True, , 5, TipoAlineado.Derecha)
						Textos2 = sDecimal(FilaD.Numerico1, TipoDecimales.Basico, , True, , 2, TipoAlineado.Izquierda)
						Textos3 = sString(FilaD.Cadena1, 15, TipoAlineado.Izquierda)
						Textos4 = sDecimal(FilaD.Numerico2, 6, 2, True, False, 10, TipoAlineado.Derecha)
						Imp.EscribirTexto("(" & Textos & ")" + " " + Textos2 + " " + Textos3 + " " + Textos4)
					End If
				Next

				Imp.EscribirTexto(VarTrabajo.Ralla)


				Textos = sString(Traducs.Traducs.Traduc(5898), 20, TipoAlineado.Izquierda)
				Textos2 = sDecimal(Contador, TipoDecimales.Basico, , True, , 10, TipoAlineado.Derecha)
				Imp.EscribirTexto(Textos & " " & Textos2)

				Textos = sString(Traducs.Traducs.Traduc(5899), 20, TipoAlineado.Izquierda)
				Textos2 = sDecimal(Importe, 6, 2, True, False, 10, TipoAlineado.Derecha)
				Imp.EscribirTexto(Textos & " " & Textos2)
				Contador = 0
				Importe = 0

			End If


			' The closing rule and footer text 5900 are printed even when there were no documents.
			Imp.EscribirTexto(VarTrabajo.Ralla)

			Imp.EscribirTexto(" ")

			Textos = sString(Traducs.Traducs.Traduc(5900), VarTrabajo.Ancho, TipoAlineado.Centro)
			Imp.EscribirTexto(Textos)
		End Sub

	End Class

End Class
