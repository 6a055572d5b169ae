' Prints a table-transfer history report as fixed-width text lines through the Impresion writer it
' is given. The output has an optional company header, then the report title and the date, shift
' and terminal-range lines. It then prints one line per transfer row, grouped by salon and table
' with a total for each table, followed by a legend and a closing line. ImprimirListado reads its
' rows from the dsHistoricoTraspasosMesas field and takes its settings from Parametro and
' ParametroSQL. When the table is empty, only the header, legend and closing text are printed.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3

	Partial Public Class TransferHistoryReport
		Inherits ParameterListing
		''' <summary>
		''' Dataset whose HistoricoTraspasosMesas table is the only row source for ImprimirListado;
		''' it must hold the rows before printing starts.
		''' </summary>
		Private dsHistoricoTraspasosMesas As New CapaDatos.DsHistoricoTraspasosMesas

		''' <summary>
		''' Imprimir el Informe de en un arhivo de texto o Directamente en la Impresora
		''' </summary>
		Protected Overrides Sub ImprimirListado(ByVal Linea As CapaUtil.zClsListado.VarTrabajo, ByVal DatosImpresora As PrintSettings, ByVal Impresion As CapaUtil.zClsImpresionGeneral)
			Dim Registro As CapaDatos.DsHistoricoTraspasosMesas.HistoricoTraspasosMesasRow
			Dim Texto As String, Tex1 As String, Tex2 As String, Tex3 As String, Tex4 As String, Tex5 As String, Tex6 As String, Tex7 As String, Tex8 As String, Tex9 As String
			Dim Ias As Integer = 0
			Dim HayQueNumerar As Boolean = False

			' The numbering flag is decided here but used only after the header, to fetch and
			' print a listing number.
			If ParametroSQL("HayQueNumerar") Then
				HayQueNumerar = True
			End If

			' Width comes from the printer's character count and is raised to at least 56, so that
			' AnchoCampo (Ancho - 33) is never below 23; for example, a 40-character printer gives
			' a 56-dash rule and a 23-character description column.
			Linea.Ancho = Convert.ToInt32(DatosImpresora.Impresora.Ancho_Caracteres)
			If Linea.Ancho < 56 Then Linea.Ancho = 56
			Linea.Ralla = New String("-"c, Linea.Ancho)


			' Datos Empresarial
			If CStr(Parametro("ParamNombreEmp")) <> "" Then
				' The company block prints only when the name is non-empty; the address, town and
				' tax id lines are then printed centered even if they are empty.
				Texto = zFormatStr.sString(Parametro("ParamNombreEmp"), Linea.Ancho, zFormatStr.TipoAlineado.Centro)
				Impresion.EscribirTexto(Texto)

				Texto = zFormatStr.sString(Parametro("ParamDireccionEmp"), Linea.Ancho, zFormatStr.TipoAlineado.Centro)
				Impresion.EscribirTexto(Texto)

				Texto = zFormatStr.sString(Parametro("ParamPoblacionEmp"), Linea.Ancho, zFormatStr.TipoAlineado.Centro)
				Impresion.EscribirTexto(Texto)

				Texto = zFormatStr.sString(Parametro("ParamNifEmp"), Linea.Ancho, zFormatStr.TipoAlineado.Centro)
				Impresion.EscribirTexto(Texto)

				Impresion.EscribirTexto(" ")
			End If

			Impresion.EscribirTexto(TituloListado)

			Impresion.EscribirTexto(Traduc(6511) & " : " & CDate(Parametro("FechaInicial")))
			Impresion.EscribirTexto(Traduc(5890) & "   : " & CDate(Parametro("FechaFinal")))
			Impresion.EscribirTexto(Traduc(5891) & CType(Parametro("Turno"), Object).ToString())

			' ParametroSQL values carry SQL quotes, so they are compared with 'T' and 'L', while
			' the G case below compares the unquoted Parametro value; each option prints its own
			' pair of range labels.
			If ParametroSQL("OpcionListar") = "'T'" Then
				Impresion.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
				Impresion.EscribirTexto(Parametro("DescTermIni"))
				Impresion.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
				Impresion.EscribirTexto(Parametro("DescTermFin"))
			End If

			If ParametroSQL("OpcionListar") = "'L'" Then
				Impresion.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
				Impresion.EscribirTexto(Parametro("DescTermIni"))
				Impresion.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
				Impresion.EscribirTexto(Parametro("DescTermFin"))
			End If

			If CStr(Parametro("OpcionListar")) = "G" Then
				Impresion.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
				Impresion.EscribirTexto(Parametro("DescTermIni"))
				Impresion.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
				Impresion.EscribirTexto(Parametro("DescTermFin"))
			End If

			If MostrarHoraImpresion Then
				Impresion.EscribirTexto(Traduc(5896) & DateTime.Now.ToLongTimeString)
			End If
			If HayQueNumerar Then
				' The listing number is looked up for the initial terminal only.
				Ias = TerminalMaintenanceValidator.ObtenerNumeroListado(CDec(Parametro("TerminalInicial")))
				Impresion.EscribirTexto(Traduc(5897) & Ias)
			End If
			Impresion.EscribirTexto(Linea.Ralla)

			' The 33 columns are the fixed fields 5+1+4+8+2+1+1+3 = 25 plus 8 separating spaces,
			' so each detail line fills exactly Linea.Ancho.
			Dim AnchoCampo As Integer = Linea.Ancho - 33
			Dim Concepto As String = Traduc(5985)
			' Padding and then cutting makes the header's description caption exactly AnchoCampo
			' wide, matching the detail column.
			Concepto = Concepto.PadRight(AnchoCampo, " "c)
			Concepto = Concepto.Substring(0, AnchoCampo)

			Dim Tot_Mesa As Decimal = 0D
			Dim Salon_Ant As Decimal = 0D
			Dim Mesa_Ant As Decimal = 0D
			Dim Tipo As String = ""
			Dim Se_Imprimen_Datos As Boolean = False
			' An empty filter returns every row, sorted by salon, table and time; the group breaks
			' below depend on this order.
			For Each Registro In dsHistoricoTraspasosMesas.HistoricoTraspasosMesas.Select("", "Salon,Mesa,Hora_Traspaso")
				' Salon_Ant and Mesa_Ant start at 0, so a first group with salon 0 and table 0
				' never triggers the break below; this branch prints its caption and column header
				' instead.
				If Registro.Salon = 0 And Registro.Mesa = 0 And Se_Imprimen_Datos = False Then
					Impresion.EscribirTexto(Traduc(6671))
					Texto = Traduc(1375) + "  T " + Traduc(3531).ToUpper() + " " + Concepto + "  " + Traduc(3370).ToUpper() + " TL C D M.D"
					Impresion.EscribirTexto(Texto)
					Impresion.EscribirTexto(Linea.Ralla)
				End If
				' When the salon or table changes, the previous group's total is closed first, but
				' only if some detail line was already printed.
				If Salon_Ant <> Registro.Salon Or Mesa_Ant <> Registro.Mesa Then
					If Se_Imprimen_Datos = True Then
						Impresion.EscribirTexto(Linea.Ralla)
						Tex1 = CapaUtil.zFormatStr.sString(Traduc(5899), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
						Tex2 = CapaUtil.zFormatStr.sDecimal(Tot_Mesa, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
						Impresion.EscribirTexto(Tex1 & " " & Tex2)
						Impresion.EscribirTexto(Linea.Ralla)
					End If

					' Rows with salon 0 and table 0 get the fixed caption 6671 instead of salon
					' and table numbers.
					If Registro.Salon = 0 And Registro.Mesa = 0 Then
						Impresion.EscribirTexto(Traduc(6671))
					Else
						Tex1 = CapaUtil.zFormatStr.sDecimal(Registro.Salon, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 5, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
						Tex2 = CapaUtil.zFormatStr.sDecimal(Registro.Mesa, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 3, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
						Impresion.EscribirTexto(Traduc(3979) & " " & Tex1 & "   " & Traduc(3980) & " " & Tex2)
					End If
					Texto = Traduc(1375) + "  T " + Traduc(3531).ToUpper() + " " + Concepto + "  " + Traduc(3370).ToUpper() + " TL C D M.D"
					Impresion.EscribirTexto(Texto)
					Impresion.EscribirTexto(Linea.Ralla)

					Salon_Ant = Registro.Salon
					Mesa_Ant = Registro.Mesa
					' The running total restarts for each new salon/table group.
					Tot_Mesa = 0
				End If

				Tex1 = CapaUtil.zFormatStr.sFecha(Registro.Hora_Traspaso, CapaUtil.zFormatStr.TipoFecha.SoloHoraMin, Nothing, 5, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
				Tex2 = CapaUtil.zFormatStr.sDecimal(Registro.Turno, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 1, CapaUtil.zFormatStr.TipoAlineado.Centro)
				Tex3 = CapaUtil.zFormatStr.sDecimal(Registro.Empleado_Traspaso, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 4, CapaUtil.zFormatStr.TipoAlineado.Derecha)
				Tex4 = CapaUtil.zFormatStr.sString(Registro.Descripcion, AnchoCampo, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
				Tex5 = CapaUtil.zFormatStr.sDecimal(Registro.Total_Linea, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 8, CapaUtil.zFormatStr.TipoAlineado.Derecha)
				Tex9 = CapaUtil.zFormatStr.sDecimal(Registro.Mesa_Destino, CapaUtil.zFormatStr.TipoDecimales.Basico, 0, True, False, 3, CapaUtil.zFormatStr.TipoAlineado.Derecha)

				' Tipo_Traspaso and Tipo_Comanda together choose the two-letter code; for example,
				' transfer type 1 with order type 0 gives "TB".
				If Registro.Tipo_Traspaso = 0 And Registro.Tipo_Comanda = 0 Then Tipo = "LB"
				If Registro.Tipo_Traspaso = 0 And Registro.Tipo_Comanda = 1 Then Tipo = "LM"
				If Registro.Tipo_Traspaso = 1 And Registro.Tipo_Comanda = 0 Then Tipo = "TB"
				If Registro.Tipo_Traspaso = 1 And Registro.Tipo_Comanda = 1 Then Tipo = "TM"
				Tex6 = CapaUtil.zFormatStr.sString(Tipo, 2, CapaUtil.zFormatStr.TipoAlineado.Centro)
				' Tipo is reused to hold the S/N text for the auxiliary-printer flag and then for
				' the receipt flag.
				If Registro.Enviada_Imp_Aux = True Then
					Tipo = "S"
				Else
					Tipo = "N"
				End If
				Tex7 = CapaUtil.zFormatStr.sString(Tipo, 1, CapaUtil.zFormatStr.TipoAlineado.Centro)
				If Registro.Comprobante_Emitido = True Then
					Tipo = "S"
				Else
					Tipo = "N"
				End If
				Tex8 = CapaUtil.zFormatStr.sString(Tipo, 1, CapaUtil.zFormatStr.TipoAlineado.Centro)

				Texto = Tex1 & " " & Tex2 & " " & Tex3 & " " & Tex4 & " " & Tex5 & " " & Tex6 & " " & Tex7 & " " & Tex8 & " " & Tex9
				Impresion.EscribirTexto(Texto)

				' The total is accumulated after the line is printed, and the flag marks that a
				' group is open and needs a closing total.
				Tot_Mesa += Registro.Total_Linea
				Se_Imprimen_Datos = True
			Next
			' The loop prints a total only when a group changes, so the last group's total is
			' printed here.
			If Se_Imprimen_Datos = True Then
				Impresion.EscribirTexto(Linea.Ralla)
				Tex1 = CapaUtil.zFormatStr.sString(Traduc(5899), 20, CapaUtil.zFormatStr.TipoAlineado.Izquierda)
				Tex2 = CapaUtil.zFormatStr.sDecimal(Tot_Mesa, CapaUtil.zFormatStr.TipoDecimales.Basico, 2, True, False, 11, CapaUtil.zFormatStr.TipoAlineado.Derecha)
				Impresion.EscribirTexto(Tex1 & " " & Tex2)
				Impresion.EscribirTexto(Linea.Ralla)
			End If

			Impresion.EscribirTexto(" ")
			' Legend lines explain the type codes TB, TM and LM used in the type column.
			Impresion.EscribirTexto("TB = " & Traduc(16048))
			Impresion.EscribirTexto("TM = " & Traduc(16050))
			Impresion.EscribirTexto("LM = " & Traduc(16051))

			Impresion.EscribirTexto(" ")

			' The closing text is centered across the full report width.
			Texto = zFormatStr.sString(Traduc(5900), Linea.Ancho, zFormatStr.TipoAlineado.Centro)
			Impresion.EscribirTexto(Texto)
		End Sub

	End Class

End Class
