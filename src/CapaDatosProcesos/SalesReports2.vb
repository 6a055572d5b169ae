' Builds three sales reports, each by overriding GenerarDatos in a ParameterListing subclass: a
' VAT summary of sales invoices, and commission listings by article and by delivery note. Each
' report builds a filter string from the listing's parameters, loads rows with Ta.FillMasivo,
' computes summary rows in a DsInformes table and binds the results with EnlazarListado or
' EnlazarSublistado. The commission reports first collect the distinct representatives. For each
' representative they then collect the distinct deliveries, create zero-amount rows and add each
' line's sold total and commission to its matching row. Both commission reports depend on the fill
' being ordered by Representante.
Imports CapaDatos_Gestion

Public Class SalesReports2

	Public Class VatSummaryReport
		Inherits ParameterListing

		''' <summary>
		''' Loads invoice headers in the chosen series and date range. Within each series it totals
		''' each invoice's up to five base/rate pairs per VAT rate, writing one summary row per rate
		''' when the series changes and once more after the last invoice.
		''' </summary>
		Protected Overrides Sub GenerarDatos()
			Dim Tafa As New DsFacturasGestion.FacturasVenta_CabeceraDataTable
			Dim Faa As DsFacturasGestion.FacturasVenta_CabeceraRow
			Dim Vai As New CapaDatosProcesos.DsInformes.GeneralDataTable
			Dim Filtro As String
			Dim Campo As String
			Dim DescFec As String

			' TipoFecha 1 filters on the invoice date; any other value uses the operation date,
			' and DescFec carries the matching caption to the report.
			If ParametroInt("TipoFecha") = 1 Then
				Campo = "Fecha_Factura"
				DescFec = "Documentos por fecha factura"
			Else
				Campo = "Fecha_Operacion"
				DescFec = "Documentos por fecha operación"
			End If
			Filtro = "Serie >= " & ParametroSQL("SerieInicial") & " AND " & _
					"Serie <= " & ParametroSQL("SerieFinal") & " AND " & _
					Campo & " >= " & ParametroSQL("FechaInicial") & " AND " & _
					Campo & " <= " & ParametroSQL("FechaFinal")

			' Ordering by Serie is required because the totals below are flushed whenever Serie
			' differs from the previous row; an unordered fill would split one series into several
			' groups.
			Ta.FillMasivo(Tafa, "*", "FacturasVenta_Cabecera", Filtro, "Serie", False, True, "")
			' Four parallel slot arrays indexed 0 to 99: ai holds a VAT rate, bi the summed
			' taxable base, ci the summed VAT and di the summed surcharge for that rate in the
			' current series.
			Dim ai(99) As Decimal
			Dim bi(99) As Decimal
			Dim ci(99) As Decimal
			Dim di(99) As Decimal
			Dim SerieAnt As String = ""
			Dim cc As Integer
			Dim ad As Integer
			For Each Faa In Tafa.Rows
				' SerieAnt is empty only before the first invoice, so the first row never triggers
				' a flush.
				If SerieAnt <> "" AndAlso SerieAnt <> Faa.Serie Then
					For cc = 0 To 99
						' Only slots with a non-zero base are written, so a slot whose bases net
						' to zero is left out of the summary. The slot index becomes the row's
						' first value, the date is fixed and the unused amount columns are zero.
						If bi(cc) <> 0 Then
							Vai.AddGeneralRow(cc, CDate("01/01/2008"), ai(cc), bi(cc), ci(cc), di(cc), _
											  0, _
											  0, _
											  0, _
											  0, _
											  0, _
											  0, _
											  0, _
											  0, _
											  0, _
											  0, _
											  0, _
											  SerieAnt,
											  "",
											  "",
											  "",
											  "",
											  "",
											  "",
											  "",
											  "",
											  "")
						End If
					Next
					' Clear every slot so the next series starts its own totals.
					For cc = 0 To 99
						ai(cc) = 0
						bi(cc) = 0
						ci(cc) = 0
						di(cc) = 0
					Next
				End If
				' Slot search: take the first slot whose rate equals this one; otherwise ad ends
				' one past the last slot with a non-zero base. Example: slots 0=21 and 1=10 hold
				' bases and rate 4 matches neither, so ad becomes 1, then 2, and 4% goes into slot
				' 2. A zero rate can match an empty slot, since unused slots hold rate 0.
				If Faa.Base1 <> 0 Then
					ad = 0
					For cc = 0 To 99
						If ai(cc) = Faa.Porcen_Iva1 Then
							ad = cc
							Exit For
						Else
							If bi(cc) <> 0 Then
								ad = cc + 1
							End If
						End If
					Next
					ai(ad) = Faa.Porcen_Iva1
					bi(ad) += Faa.Base1
					ci(ad) += Faa.Impor_Iva1
					di(ad) += Faa.Impor_Rec1
				End If
				' Same slot search and accumulation for the second base/rate pair; pairs three to
				' five repeat it.
				If Faa.Base2 <> 0 Then
					ad = 0
					For cc = 0 To 99
						If ai(cc) = Faa.Porcen_Iva2 Then
							ad = cc
							Exit For
						Else
							If bi(cc) <> 0 Then
								ad = cc + 1
							End If
						End If
					Next
					ai(ad) = Faa.Porcen_Iva2
					bi(ad) += Faa.Base2
					ci(ad) += Faa.Impor_Iva2
					di(ad) += Faa.Impor_Rec2
				End If
				If Faa.Base3 <> 0 Then
					ad = 0
					For cc = 0 To 99
						If ai(cc) = Faa.Porcen_Iva3 Then
							ad = cc
							Exit For
						Else
							If bi(cc) <> 0 Then
								ad = cc + 1
							End If
						End If
					Next
					ai(ad) = Faa.Porcen_Iva3
					bi(ad) += Faa.Base3
					ci(ad) += Faa.Impor_Iva3
					di(ad) += Faa.Impor_Rec3
				End If
				If Faa.Base4 <> 0 Then
					ad = 0
					For cc = 0 To 99
						If ai(cc) = Faa.Porcen_Iva4 Then
							ad = cc
							Exit For
						Else
							If bi(cc) <> 0 Then
								ad = cc + 1
							End If
						End If
					Next
					ai(ad) = Faa.Porcen_Iva4
					bi(ad) += Faa.Base4
					ci(ad) += Faa.Impor_Iva4
					di(ad) += Faa.Impor_Rec4
				End If
				If Faa.Base5 <> 0 Then
					ad = 0
					For cc = 0 To 99
						If ai(cc) = Faa.Porcen_Iva5 Then
							ad = cc
							Exit For
						Else
							If bi(cc) <> 0 Then
								ad = cc + 1
							End If
						End If
					Next
					ai(ad) = Faa.Porcen_Iva5
					bi(ad) += Faa.Base5
					ci(ad) += Faa.Impor_Iva5
					di(ad) += Faa.Impor_Rec5
				End If

				' Set after accumulating, so the flush check on the next invoice compares against
				' this invoice's series.
				SerieAnt = Faa.Serie
			Next

			' Flush the last series, which the change check inside the loop never reaches; with no
			' invoices every base is zero and nothing is added.
			For cc = 0 To 99
				If bi(cc) <> 0 Then
					Vai.AddGeneralRow(cc, CDate("01/01/2008"), ai(cc), bi(cc), ci(cc), di(cc), _
									  0, _
									  0, _
									  0, _
									  0, _
									  0, _
									  0, _
									  0, _
									  0, _
									  0, _
									  0, _
									  0, _
									  SerieAnt, _
									  "", _
									  "", _
									  "", _
									  "", _
									  "", _
									  "", _
									  "", _
									  "", _
									  "")
				End If
			Next

			AsignarParametro("DescFec", DescFec, True)
			EnlazarListado(Tafa)
			' Both sub-listings are bound to the same summary table.
			EnlazarSublistado("ResumenIva", Vai)
			EnlazarSublistado("ResumenIvaDos", Vai)
		End Sub

	End Class


	Public Class CommissionByArticleReport
		Inherits ParameterListing

		''' <summary>
		''' Lists invoiced delivery-note lines per representative, with one row per representative,
		''' series, delivery note and article, and sums the sold total and commission amount into
		''' that row.
		''' </summary>
		Protected Overrides Sub GenerarDatos()
			Dim Vbr As New DsAlbaranesGestion.VistaAlbaranesDataTable
			Dim Vraa As DsAlbaranesGestion.VistaAlbaranesRow
			Dim Vrab As DsAlbaranesGestion.VistaAlbaranesRow
			Dim Vrac As DsAlbaranesGestion.VistaAlbaranesRow
			Dim Filtro As String
			Dim Vai As New CapaDatosProcesos.DsInformes.ComisionesDataTable
			Dim Vaj As CapaDatosProcesos.DsInformes.ComisionesRow
			Dim Vga As New DsAlbaranesGestion.VistaAlbaranesDataTable
			Dim Vgb As New DsAlbaranesGestion.VistaAlbaranesDataTable
			Dim aba As Decimal

			aba = 0
			' Only delivery notes marked as invoiced and within the series, date and
			' representative ranges are selected.
			Filtro = "Serie >= " & ParametroSQL("SerieInicial") & " AND " & _
					"Serie <= " & ParametroSQL("SerieFinal") & " AND " & _
					"Fecha_Albaran >= " & ParametroSQL("FechaInicial") & " AND " & _
					"Fecha_Albaran <= " & ParametroSQL("FechaFinal") & " AND " & _
					"Representante >= " & ParametroSQL("RepresentanteInicial") & " AND " & _
					"Representante <= " & ParametroSQL("RepresentanteFinal") & " AND " & _
					"Facturado = 'True'"

			Ta.FillMasivo(Vbr, "*", "VistaAlbaranes", Filtro, "Representante", False, True, "")

			Dim NumRepresentantes As Integer = -1
			Dim RepresentanteAnt As Decimal = -1
			Dim MAtRepresentantes() As Decimal

			Dim NumAlbaranes As Integer = -1
			Dim AlbaranAnt As Decimal = -1
			Dim SerieAnt As String = ""
			Dim MatAlbaranes() As Decimal
			Dim MatSeries() As String
			For Each Vra As DsAlbaranesGestion.VistaAlbaranesRow In Vbr
				' Because the fill is ordered by Representante, each representative appears in one
				' run and is added once. With no rows NumRepresentantes stays -1, so the loop
				' below runs zero times.
				If Vra.Representante <> RepresentanteAnt Then
					RepresentanteAnt = Vra.Representante
					NumRepresentantes += 1
					If NumRepresentantes = 0 Then
						ReDim MAtRepresentantes(0)
					Else
						ReDim Preserve MAtRepresentantes(NumRepresentantes)
					End If
					MAtRepresentantes(NumRepresentantes) = RepresentanteAnt
				End If
			Next

			Dim Comisiones As New CommissionCalculator(False, False)
			Dim RetFrom As Decimal
			Dim FisAnt As Decimal = 0
			Dim RepAnt As Decimal = 0
			Dim SerAnt As String = ""
			Dim ArtAnt As Decimal = 0
			Dim NumReg As Decimal = 0
			For Rp As Integer = 0 To NumRepresentantes
				' Representatives that Leer rejects get no rows at all.
				If Comisiones.Leer(MAtRepresentantes(Rp)) Then
					RetFrom = 0
					' The representative's Retencion is stored in the last column of every row
					' created for that representative.
					aba = Comisiones.DatosRepresentante.Retencion
					' Vga holds only this representative's lines, ordered so that equal delivery
					' notes and articles are adjacent for the change checks below.
					Vga = CapaUtil.zDatos.CrearTablaEdicion(Vbr, "Representante = " & MAtRepresentantes(Rp), "Serie,Num_Albaran,Articulo")
					For Each Vrab In Vga
						' Collects distinct series/delivery pairs into MatAlbaranes and MatSeries.
						' NumAlbaranes and AlbaranAnt are not reset between representatives here,
						' so the lists keep growing; entries left from earlier representatives
						' select no lines from this representative's Vga.
						If Vrab.Num_Albaran <> AlbaranAnt Or Vrab.Serie <> SerieAnt Then
							AlbaranAnt = Vrab.Num_Albaran
							SerieAnt = Vrab.Serie
							NumAlbaranes += 1
							If NumAlbaranes = 0 Then
								ReDim MatAlbaranes(0)
								ReDim MatSeries(0)
							Else
								ReDim Preserve MatAlbaranes(NumAlbaranes)
								ReDim Preserve MatSeries(NumAlbaranes)
							End If
							MatAlbaranes(NumAlbaranes) = AlbaranAnt
							MatSeries(NumAlbaranes) = SerieAnt
						End If
					Next

					For Each Vra As DsAlbaranesGestion.VistaAlbaranesRow In Vga
						' Adds one zero-amount row for each change of representative, delivery
						' note, series or article; the loop below fills in the amounts.
						If RepAnt <> Vra.Representante Or FisAnt <> Vra.Num_Albaran Or SerAnt <> Vra.Serie Or ArtAnt <> Vra.Articulo Then
							RepAnt = Vra.Representante
							FisAnt = Vra.Num_Albaran
							SerAnt = Vra.Serie
							ArtAnt = Vra.Articulo
							NumReg += 1
							Vai.AddComisionesRow(NumReg, Vra.Representante, Vra.Nombre_Representante, Vra.Serie, Vra.Num_Albaran, _
												 Vra.Articulo, Vra.Descripcion, 0, 0, 0, 0, _
												 aba)
						End If
					Next

					For FamDl As Integer = 0 To NumAlbaranes

						Dim FamDec As Decimal = -1
						Vgb = CapaUtil.zDatos.CrearTablaEdicion(Vga, "Num_Albaran = " & MatAlbaranes(FamDl) & " AND Serie = '" & MatSeries(FamDl) & "'", "Articulo")

						For Each Vrac In Vgb
							' The customer type is read from the first line of the delivery; a
							' type of 0 skips the whole delivery, so its lines add neither sales
							' nor commission.
							If FamDec = -1 Then
								FamDec = CustomerMaintenance.ObtenerTipoCliente(Vrac.Codigo_Cliente)
								If FamDec = 0 Then
									Exit For
								End If
							End If
							' The commission percentage falls through client, article, family and
							' the article's own rate (with the representative's default Comision);
							' the first non-zero result wins.
							aba = Comisiones.ComisionCliente(Vrac.Codigo_Cliente, MAtRepresentantes(Rp))
							If aba = 0 Then
								aba = Comisiones.ComisionArticulo(Vrac.Articulo, FamDec, Vrac.Codigo_Cliente, MAtRepresentantes(Rp))
							End If
							If aba = 0 Then
								aba = Comisiones.ComisionFamilia(Vrac.CodFamilia, FamDec, Vrac.Codigo_Cliente, MAtRepresentantes(Rp))
							End If
							If aba = 0 Then
								aba = Comisiones.ComisionPropiaArticulo(Vrac.Articulo, FamDec, Comisiones.DatosRepresentante.Comision)
							End If

							' Adds to the first row with the same representative, series, delivery
							' note and article. Example: Total 250 at 4 percent adds 10 to
							' Importe_Comision and 250 to Importe_Vendido; with a zero percentage
							' only the sale is added.
							For Each Vaj In Vai
								If Vaj.Representante = Vrac.Representante AndAlso _
								   Vaj.Serie = Vrac.Serie AndAlso _
								   Vaj.Num_Albaran = Vrac.Num_Albaran AndAlso _
								   Vaj.Articulo = Vrac.Articulo Then
									If aba <> 0 Then
										RetFrom = ((Vrac.Total * aba) / 100)
										Vaj.Importe_Comision += RetFrom
									End If
									Vaj.Importe_Vendido += Vrac.Total
									Exit For
								End If
							Next
						Next
					Next
				End If
			Next

			EnlazarListado(Vai)
		End Sub

	End Class

	Public Class CommissionByDeliveryReport
		Inherits ParameterListing

		''' <summary>
		''' Same flow as the article report, but with one row per representative, series and
		''' delivery note that carries the invoice number and invoice series in place of article and
		''' description.
		''' </summary>
		Protected Overrides Sub GenerarDatos()
			Dim Vbr As New DsAlbaranesGestion.VistaAlbaranesDataTable
			Dim Vraa As DsAlbaranesGestion.VistaAlbaranesRow
			Dim Vrab As DsAlbaranesGestion.VistaAlbaranesRow
			Dim Vrac As DsAlbaranesGestion.VistaAlbaranesRow
			Dim Filtro As String
			Dim Vai As New CapaDatosProcesos.DsInformes.ComisionesDataTable
			Dim Vaj As CapaDatosProcesos.DsInformes.ComisionesRow
			Dim Vga As New DsAlbaranesGestion.VistaAlbaranesDataTable
			Dim Vgb As New DsAlbaranesGestion.VistaAlbaranesDataTable
			Dim aba As Decimal

			Filtro = "Serie >= " & ParametroSQL("SerieInicial") & " AND " & _
					"Serie <= " & ParametroSQL("SerieFinal") & " AND " & _
					"Fecha_Albaran >= " & ParametroSQL("FechaInicial") & " AND " & _
					"Fecha_Albaran <= " & ParametroSQL("FechaFinal") & " AND " & _
					"Representante >= " & ParametroSQL("RepresentanteInicial") & " AND " & _
					"Representante <= " & ParametroSQL("RepresentanteFinal") & " AND " & _
					"Facturado = 'True'"

			Ta.FillMasivo(Vbr, "*", "VistaAlbaranes", Filtro, "Representante", False, True, "")

			Dim NumRepresentantes As Integer = -1
			Dim RepresentanteAnt As Decimal = -1
			Dim MAtRepresentantes() As Decimal

			Dim NumAlbaranes As Integer = -1
			Dim AlbaranAnt As Decimal = -1
			Dim SerieAnt As String = ""
			Dim MatAlbaranes() As Decimal
			Dim MatSeries() As String
			For Each Vra As DsAlbaranesGestion.VistaAlbaranesRow In Vbr
				If Vra.Representante <> RepresentanteAnt Then
					RepresentanteAnt = Vra.Representante
					NumRepresentantes += 1
					If NumRepresentantes = 0 Then
						ReDim MAtRepresentantes(0)
					Else
						ReDim Preserve MAtRepresentantes(NumRepresentantes)
					End If
					MAtRepresentantes(NumRepresentantes) = RepresentanteAnt
				End If
			Next

			Dim Comisiones As New CommissionCalculator(False, False)
			Dim RetFrom As Decimal
			Dim FisAnt As Decimal = 0
			Dim RepAnt As Decimal = 0
			Dim SerAnt As String = ""
			Dim NumReg As Decimal = 0
			For Rp As Integer = 0 To NumRepresentantes
				If Comisiones.Leer(MAtRepresentantes(Rp)) Then
					RetFrom = 0
					aba = Comisiones.DatosRepresentante.Retencion
					Vga = CapaUtil.zDatos.CrearTablaEdicion(Vbr, "Representante = " & MAtRepresentantes(Rp), "")
					' Vga is unsorted here; Filas supplies the Serie, Num_Albaran order that the
					' change checks rely on.
					Dim Filas() As DataRow = Vga.Select("", "Serie,Num_Albaran")
					For Each Vrab In Filas
						If Vrab.Num_Albaran <> AlbaranAnt Or Vrab.Serie <> SerieAnt Then
							AlbaranAnt = Vrab.Num_Albaran
							SerieAnt = Vrab.Serie
							NumAlbaranes += 1
							If NumAlbaranes = 0 Then
								ReDim MatAlbaranes(0)
								ReDim MatSeries(0)
							Else
								ReDim Preserve MatAlbaranes(NumAlbaranes)
								ReDim Preserve MatSeries(NumAlbaranes)
							End If
							MatAlbaranes(NumAlbaranes) = AlbaranAnt
							MatSeries(NumAlbaranes) = SerieAnt
						End If
					Next

					For Each Vra As DsAlbaranesGestion.VistaAlbaranesRow In Filas
						' Article is not part of the key, so all lines of a delivery feed one row.
						If RepAnt <> Vra.Representante Or FisAnt <> Vra.Num_Albaran Or SerAnt <> Vra.Serie Then
							RepAnt = Vra.Representante
							FisAnt = Vra.Num_Albaran
							SerAnt = Vra.Serie
							NumReg += 1
							Vai.AddComisionesRow(NumReg, Vra.Representante, Vra.Nombre_Representante, Vra.Serie, Vra.Num_Albaran, _
												 Vra.Numero_Factura, Vra.Serie_Factura, 0, 0, 0, 0, _
												 aba)
						End If
					Next

					For FamDl As Integer = 0 To NumAlbaranes

						Dim FamDec As Decimal = -1
						Vgb = CapaUtil.zDatos.CrearTablaEdicion(Vga, "Num_Albaran = " & MatAlbaranes(FamDl) & " AND Serie = '" & MatSeries(FamDl) & "'", "Articulo")

						For Each Vrac In Vgb
							If FamDec = -1 Then
								FamDec = CustomerMaintenance.ObtenerTipoCliente(Vrac.Codigo_Cliente)
								If FamDec = 0 Then
									Exit For
								End If
							End If
							aba = Comisiones.ComisionCliente(Vrac.Codigo_Cliente, MAtRepresentantes(Rp))
							If aba = 0 Then
								aba = Comisiones.ComisionArticulo(Vrac.Articulo, FamDec, Vrac.Codigo_Cliente, MAtRepresentantes(Rp))
							End If
							If aba = 0 Then
								aba = Comisiones.ComisionFamilia(Vrac.CodFamilia, FamDec, Vrac.Codigo_Cliente, MAtRepresentantes(Rp))
							End If
							If aba = 0 Then
								aba = Comisiones.ComisionPropiaArticulo(Vrac.Articulo, FamDec, Comisiones.DatosRepresentante.Comision)
							End If

							' Matching ignores the article, so every line of the delivery
							' accumulates into its single row.
							For Each Vaj In Vai
								If Vaj.Representante = Vrac.Representante AndAlso _
								   Vaj.Serie = Vrac.Serie AndAlso _
								   Vaj.Num_Albaran = Vrac.Num_Albaran Then
									If aba <> 0 Then
										RetFrom = ((Vrac.Total * aba) / 100)
										Vaj.Importe_Comision += RetFrom
									End If
									Vaj.Importe_Vendido += Vrac.Total
									Exit For
								End If
							Next
						Next
					Next
				End If
				' The lists are cleared after each representative, whether or not Leer succeeded,
				' so one representative's deliveries are not revisited for the next.
				Erase MatAlbaranes
				Erase MatSeries
				NumAlbaranes = 0
				AlbaranAnt = -1
				SerieAnt = ""
			Next

			EnlazarListado(Vai)
		End Sub

	End Class

End Class
