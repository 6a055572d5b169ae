' Builds a one-day summary of sales by department and VAT rate for a range of terminals and
' series, then sets it against pending customer documents and unpaid invoices. GenerarDatos fills
' typed tables through Ta.FillMasivo, collects every department code found in till lines and
' delivery note lines, and totals units and amounts for each department. Amounts per VAT rate sit
' in 100-slot arrays indexed by the rate itself, first for sales and then for pending customer
' debt, and the per-rate difference between them forms a further table. All output rows share one
' running id counter, and the main table and four subtables are bound to the listing only after
' every total is final.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports CapaUtil.zSQL
Imports CapaDatos.DsDocumentos

Partial Public Class SalesReports

	''' <summary>
	''' Report built on ParameterListing; its query filters come from the TermIni, TermFin,
	''' SerieIni, SerieFin and FechaIni parameters through ParametroSQL.
	''' </summary>
	Public Class DepartmentVatReport
		Inherits ParameterListing
		
		''' <summary>
		''' The steps must run in this order because later steps reuse arrays filled earlier: the
		''' department list comes before the department totals, and the sales VAT buckets come
		''' before the difference table.
		''' </summary>
		Protected Overrides Sub GenerarDatos()
			
			' Main listing: one row per department, with kind value 1 in the eighth column.
			Dim dtResumen As New DsInformes.DeparPlusDataTable 
			
			Dim taGesEspecial48 As New DsListadosEspeciales.DtEspecial48DataTable 
			Dim rowGesEspecial48 As DsListadosEspeciales.DtEspecial48Row
			Dim taGesEspecial48Gestion As New DsListadosEspeciales.DtEspecial48GestionDataTable 
			Dim rowGesEspecial48Gestion As DsListadosEspeciales.DtEspecial48GestionRow
			
			' Subreport tables share the same row layout and are told apart by the kind value
			' passed when rows are added: 3 for customers, 2 for sales VAT, and 4 for both pending
			' VAT and the difference.
			Dim dtClientes As New DsInformes.DeparPlusDataTable 
			Dim dtIvaDepar As New DsInformes.DeparPlusDataTable 
			Dim dtIvaCliente As New DsInformes.DeparPlusDataTable 
			Dim dtIvaDiferencia As New DsInformes.DeparPlusDataTable 
			
			' Parallel arrays hold a department code and its name at the same index; nNumDepar is
			' the last used index, so -1 means no department has been found yet.
			Dim arrDeparBruto() As Decimal,arrDeparDes() As String 
			Dim nNumDepar As Integer = -1
			Dim nDepar As Decimal = -1
			Dim bEncontrado As Boolean
			
			' Till lines for the chosen date and terminals, excluding Tipo 4, summed per main
			' department, auxiliary combined department and VAT rate.
			Dim xWhere As String = "Tipo <> 4 AND Terminal >= " & ParametroSQL("TermIni") & " AND Terminal <= " & _
											  ParametroSQL("TermFin") & " AND Fecha = " & ParametroSQL("FechaIni")
			Dim xCampos As String = "Documentos_Lineas.Departamento, Documentos_Lineas.Departamento_Aux_Combinado, SUM(Documentos_Lineas.Unidades)AS Unidades, " & _
											  " SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Real_Linea, SUM(Documentos_Lineas.Total_Base_Comb_Real_Linea) " & _
											  "AS Total_Base_Comb_Real_Linea, SUM(Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total_Aux_Comb_Real_Linea, " & _
											  "Departamentos_1.Descripcion AS Nom_Depar, Departamentos.Descripcion AS Nom_Depar_Aux, Documentos_Lineas.IVA, " & _
											  "SUM(Documentos_Lineas.Importe_IVA) AS Importe_IVA"
			Dim xTablas As String = "Departamentos RIGHT OUTER JOIN Documentos_Lineas " & _
											  "ON Departamentos.Codigo = Documentos_Lineas.Departamento_Aux_Combinado " & _
										  	  "LEFT OUTER JOIN Departamentos AS Departamentos_1 ON Documentos_Lineas.Departamento = Departamentos_1.Codigo"
			Dim xGroup As String = "Documentos_Lineas.Departamento, Departamentos_1.Descripcion, Departamentos.Descripcion, Documentos_Lineas.Departamento_Aux_Combinado, Documentos_Lineas.IVA"
			
			Ta.FillMasivo(taGesEspecial48, xCampos, xTablas, xWhere, "Departamento", False, True, xGroup)
			
			' Delivery note lines are read only when AppConfiguration.abnz is off; otherwise
			' taGesEspecial48Gestion stays empty and every later step over it adds nothing.
			If Not AppConfiguration.abnz Then
				
				' Delivery note lines for the series range and date, grouped by the article's
				' sales department, VAT rate and price, so one department can yield several rows.
				xWhere = "Serie >= " & ParametroSQL("SerieIni") & " AND Serie <= " & ParametroSQL("SerieFin") & _
						 " AND Fecha = " & ParametroSQL("FechaIni")
				xCampos = "dbo.AlbaranesVenta_Lineas.Fecha, SUM(dbo.AlbaranesVenta_Lineas.Total) AS TotalGeneral, " & _
						  "dbo.Articulos.Cod_Depto_Venta, SUM(dbo.AlbaranesVenta_Lineas.Unidades) AS Uni, dbo.Departamentos.Descripcion AS Nom_Depar, " & _
						  "dbo.AlbaranesVenta_Lineas.Porcen_Iva, dbo.AlbaranesVenta_Lineas.Precio"
				xTablas = "dbo.Departamentos RIGHT OUTER JOIN dbo.Articulos ON dbo.Departamentos.Codigo = dbo.Articulos.Cod_Depto_Venta " & _
						  "RIGHT OUTER JOIN dbo.AlbaranesVenta_Lineas ON dbo.Articulos.Codigo = dbo.AlbaranesVenta_Lineas.Articulo"
				xGroup = "dbo.AlbaranesVenta_Lineas.Fecha, dbo.Articulos.Cod_Depto_Venta, dbo.Departamentos.Descripcion, dbo.AlbaranesVenta_Lineas.Porcen_Iva, " & _
						 "dbo.AlbaranesVenta_Lineas.Precio"
				Ta.FillMasivo(taGesEspecial48Gestion, xCampos, xTablas, xWhere, "Cod_Depto_Venta", False, True, xGroup)
				
			End If
		
			'Hacemos un array para almacenar los distintos departamentos que hay
			For Each rowGesEspecial48 In taGesEspecial48
				
				' This pass skips department 0 and only skips a code that equals the previous
				' row's, so it relies on rows of one department arriving next to each other.
				If rowGesEspecial48.Departamento <> 0 AndAlso rowGesEspecial48.Departamento <> nDepar Then
					
					nDepar = rowGesEspecial48.Departamento
					nNumDepar = nNumDepar + 1
					
					' The first ReDim creates the arrays; later ones grow them by one while
					' keeping the earlier entries.
					If nNumDepar = 0 Then
						ReDim arrDeparBruto(0)
						ReDim arrDeparDes(0)
					Else
						ReDim Preserve arrDeparBruto(nNumDepar)
						ReDim Preserve arrDeparDes(nNumDepar)
					End If
					
					arrDeparBruto(nNumDepar) = nDepar
					
					If Not rowGesEspecial48.IsNom_DeparNull Then
						arrDeparDes(nNumDepar) = rowGesEspecial48.Nom_Depar
					Else
						arrDeparDes(nNumDepar) = ""
					End If
					
				End If
					
			Next
			
			nDepar = -1
			bEncontrado = False
			
			For Each rowGesEspecial48 In taGesEspecial48
				
				' Second pass adds the auxiliary departments of combined lines that are not listed
				' yet, found by a linear search over the collected codes.
				If rowGesEspecial48.Departamento_Aux_Combinado > 0 Then
					
					' When nNumDepar is -1 this loop does not run, bEncontrado keeps the False set
					' above, and the code is added.
					For n As Integer = 0 To nNumDepar
						bEncontrado = False
						
						If arrDeparBruto(n) = rowGesEspecial48.Departamento_Aux_Combinado Then
							bEncontrado = True
							Exit For
						End If
						
					Next
					
					If Not bEncontrado Then
						
						nDepar = rowGesEspecial48.Departamento_Aux_Combinado
						nNumDepar = nNumDepar + 1
						
						If nNumDepar = 0 Then
							ReDim arrDeparBruto(0)
							ReDim arrDeparDes(0)
						Else
							ReDim Preserve arrDeparBruto(nNumDepar)
							ReDim Preserve arrDeparDes(nNumDepar)
						End If
						
						arrDeparBruto(nNumDepar) = nDepar
						
						If Not rowGesEspecial48.IsNom_Depar_AuxNull Then
							arrDeparDes(nNumDepar) = rowGesEspecial48.Nom_Depar_Aux
						Else
							arrDeparDes(nNumDepar) = ""
						End If
						
					End If
					
				End If
				
			Next
			
			
			nDepar = -1
			bEncontrado = False
			
			' Third pass adds sales departments from delivery note lines the same way, again
			' skipping department 0.
			For Each rowGesEspecial48Gestion In taGesEspecial48Gestion
				If rowGesEspecial48Gestion.Cod_Depto_Venta <> 0 Then
					For n As Integer = 0 To nNumDepar
						bEncontrado = False
						
						If arrDeparBruto(n) = rowGesEspecial48Gestion.Cod_Depto_Venta Then
							bEncontrado = True
							Exit For
						End If
					Next
					
					If Not bEncontrado Then
						nDepar = rowGesEspecial48Gestion.Cod_Depto_Venta
						nNumDepar = nNumDepar + 1
						
						If nNumDepar = 0 Then
							ReDim arrDeparBruto(0)
							ReDim arrDeparDes(0)
						Else
							ReDim Preserve arrDeparBruto(nNumDepar)
							ReDim Preserve arrDeparDes(nNumDepar)
						End If
						
						arrDeparBruto(nNumDepar) = nDepar
						If Not rowGesEspecial48Gestion.IsNom_DeparNull Then
							arrDeparDes(nNumDepar) = rowGesEspecial48Gestion.Nom_Depar
						Else
							arrDeparDes(nNumDepar) = ""
						End If
					End If
				End If
			Next
			
			' Indexed by VAT rate: one slot holds the rate itself and the other the summed sales
			' VAT, so rates are expected to lie between 0 and 99.
			Dim arrIvaDepar(99) As Decimal
			Dim arrTot(99) As Decimal
			
			Dim nTotCom As Decimal = 0
			Dim nIva As Decimal = 0
			Dim nTotDomicilio As Decimal
			
			Dim nUniTot As Decimal = 0
			Dim nTotalTotal As Decimal = 0
			
			Dim nIda As Integer
			
			' Ids start above 100 and grow by one for every row added to any of the five tables,
			' which keeps ids unique across the whole report.
			nIda = 100
			
			Dim arrRow() As DataRow
			
			' Plain lines with department 0 never enter the list and so count in no total;
			' combined lines whose main department is 0 add only their auxiliary part.
			For n1 As Integer = 0 To nNumDepar
				
				' Selects plain lines of this department and the combined lines where it is either
				' the main or the auxiliary department.
				arrRow = taGesEspecial48.Select("Departamento = " & arrDeparBruto(n1) & _
					   						          " OR Departamento_Aux_Combinado = " & arrDeparBruto(n1))
				
				For n2 As Integer = 0 To arrRow.Length - 1
					
					rowGesEspecial48 = arrRow(n2)
					
					' Units of a combined line count in full under both of its departments.
					nUniTot = nUniTot + rowGesEspecial48.Unidades
					' The grand sales total and VAT count a combined line only once, under its
					' main department, so it is not doubled when the auxiliary department comes
					' round.
					If rowGesEspecial48.Departamento_Aux_Combinado <= 0 OrElse rowGesEspecial48.Departamento = arrDeparBruto(n1) Then
						nTotCom = nTotCom + rowGesEspecial48.Total_Real_Linea
						nIva = nIva + rowGesEspecial48.Importe_IVA
					End If
					
					If rowGesEspecial48.Departamento_Aux_Combinado <= 0 Then
						nTotalTotal = nTotalTotal + rowGesEspecial48.Total_Real_Linea
						arrIvaDepar(rowGesEspecial48.IVA) = rowGesEspecial48.IVA
						arrTot(rowGesEspecial48.IVA) = arrTot(rowGesEspecial48.IVA) + rowGesEspecial48.Importe_IVA
					Else
						' Example: a combined line with Departamento 5, auxiliary 7,
						' Total_Real_Linea 10, base part 6 and auxiliary part 4 adds 6 to
						' department 5 and 4 to department 7. nTotCom gets 10 once, and the line's
						' VAT goes into its rate bucket only under department 5.
						If rowGesEspecial48.Departamento = arrDeparBruto(n1) Then
							nTotalTotal = nTotalTotal + rowGesEspecial48.Total_Base_Comb_Real_Linea
							arrIvaDepar(rowGesEspecial48.IVA) = rowGesEspecial48.IVA
							arrTot(rowGesEspecial48.IVA) = arrTot(rowGesEspecial48.IVA) + rowGesEspecial48.Importe_IVA
						End If
						
						If rowGesEspecial48.Departamento_Aux_Combinado = arrDeparBruto(n1) Then
							nTotalTotal = nTotalTotal + rowGesEspecial48.Total_Aux_Comb_Real_Linea
						End If
						
					End If
				
				Next
				
				' Delivery note lines add their total both to the department line and to the grand
				' sales total; their VAT is taken later from the delivery note headers.
				arrRow = taGesEspecial48Gestion.Select("Cod_Depto_Venta = " & arrDeparBruto(n1))
				
				For n3 As Integer = 0 To arrRow.Length - 1
					rowGesEspecial48Gestion = arrRow(n3)
					
					nUniTot = nUniTot + rowGesEspecial48Gestion.Uni
					nTotCom = nTotCom + rowGesEspecial48Gestion.TotalGeneral
					nTotalTotal = nTotalTotal + rowGesEspecial48Gestion.TotalGeneral
					
				Next
				
				nIda = nIda + 1
				' Kind 1 row: the third column carries units, the fourth the department total,
				' followed by the department code and its name.
				dtResumen.AddDeparPlusRow(nIda, FechaMinima, nUniTot, nTotalTotal, 0, arrDeparBruto(n1), 0, 1, arrDeparDes(n1), "", "", 0)
				nTotDomicilio = nTotDomicilio + nTotalTotal
				
				' Only the per-department counters reset here; nTotCom and nIva keep growing as
				' grand totals.
				nUniTot = 0
				nTotalTotal = 0
			
			Next
			
			
			'Ahora las facturas
			Dim taGesEspecial48Iva As New DsListadosEspeciales.DtEspecial48IvaDataTable
			Dim rowGesEspecial48Iva As DsListadosEspeciales.DtEspecial48IvaRow
			
			' Delivery note headers for the series range and date, summed per combination of their
			' five VAT rates; this query runs whatever abnz is set to.
			xWhere = "Serie >= " & ParametroSQL("SerieIni") & " AND Serie <= " & ParametroSQL("SerieFin") & " AND Fecha_Albaran = " & ParametroSQL("FechaIni")
			
			xCampos = "Porcen_Iva1, SUM(Impor_Iva1) AS Impor1, Porcen_Iva2, SUM(Impor_Iva2) AS Impor2, Porcen_Iva3, SUM(Impor_Iva3) AS Impor3, Porcen_Iva4, " & _
					  "SUM(Impor_Iva4) AS Impor4, Porcen_Iva5, SUM(Impor_Iva5) as Impor5"
			xTablas = "dbo.AlbaranesVenta_Cabecera"
			xGroup = "Porcen_Iva1, Porcen_Iva2, Porcen_Iva3, Porcen_Iva4, Porcen_Iva5"
			
			Ta.FillMasivo(taGesEspecial48Iva, xCampos, xTablas, xWhere, "", False, True, xGroup)
			
			arrRow = taGesEspecial48Iva.Select
			
			' Each of the five rate columns feeds the same buckets used for till lines; a column
			' with rate 0 and amount 0 adds nothing to slot 0.
			For Each rowGesEspecial48Iva In arrRow
			
				arrIvaDepar(rowGesEspecial48Iva.Porcen_Iva1) = rowGesEspecial48Iva.Porcen_Iva1
				arrTot(rowGesEspecial48Iva.Porcen_Iva1) = arrTot(rowGesEspecial48Iva.Porcen_Iva1) + rowGesEspecial48Iva.Impor1
				arrIvaDepar(rowGesEspecial48Iva.Porcen_Iva2) = rowGesEspecial48Iva.Porcen_Iva2
				arrTot(rowGesEspecial48Iva.Porcen_Iva2) = arrTot(rowGesEspecial48Iva.Porcen_Iva2) + rowGesEspecial48Iva.Impor2
				arrIvaDepar(rowGesEspecial48Iva.Porcen_Iva3) = rowGesEspecial48Iva.Porcen_Iva3
				arrTot(rowGesEspecial48Iva.Porcen_Iva3) = arrTot(rowGesEspecial48Iva.Porcen_Iva3) + rowGesEspecial48Iva.Impor3
				arrIvaDepar(rowGesEspecial48Iva.Porcen_Iva4) = rowGesEspecial48Iva.Porcen_Iva4
				arrTot(rowGesEspecial48Iva.Porcen_Iva4) = arrTot(rowGesEspecial48Iva.Porcen_Iva4) + rowGesEspecial48Iva.Impor4
				arrIvaDepar(rowGesEspecial48Iva.Porcen_Iva5) = rowGesEspecial48Iva.Porcen_Iva5
				arrTot(rowGesEspecial48Iva.Porcen_Iva5) = arrTot(rowGesEspecial48Iva.Porcen_Iva5) + rowGesEspecial48Iva.Impor5
			
			Next
			
			' One kind 2 row for each rate with a non-zero VAT sum, in ascending rate order; a
			' rate whose amounts cancel out to zero is left out.
			For n As Integer = 0 To 99
			
				If arrTot(n) <> 0 Then
					nIda = nIda + 1
					dtIvaDepar.AddDeparPlusRow(nIda, FechaMinima, arrIvaDepar(n), arrTot(n), 0, 0, 0, 2, "", "", "", 0)
				End If
			
			Next
			
			Dim taCabeceraDocu As New CapaDatos.DsDocumentos.Documentos_CabeceraDataTable
			Dim rowCabeceraDocu As CapaDatos.DsDocumentos.Documentos_CabeceraRow
			Dim nTotDocu As Decimal
			Dim nTotalGeneralDocu As Decimal = 0
			
			Dim nTotImpIvaDocs As Decimal
			Dim nTotalGeneralDocuIvas As Decimal = 0
			
			Dim arrIvaDocu(99) As Decimal
			Dim arrTotIvaDocu(99) As Decimal
			
			Dim nTotCargo As Decimal
			
			' Customer documents of the same date and terminals that are still pending and belong
			' to a customer, excluding Tipo 3; each document gets its own row.
			xWhere = "Tipo <> 3 AND Terminal >= " & ParametroSQL("TermIni") & " AND Terminal <= " & _
											  ParametroSQL("TermFin") & " AND Fecha = " & ParametroSQL("FechaIni") & _
											  " AND Pendiente = 'True' AND Codigo_Cliente > 0"
			
			Ta.FillMasivo(taCabeceraDocu, "*", "Documentos_Cabecera", xWhere, "Codigo_Cliente,Fecha,Numero_Documento", False, True, "")
			
			For Each rowCabeceraDocu In DirectCast(taCabeceraDocu, DataTable).Select()
				
				nTotDocu = rowCabeceraDocu.Total_Documento
				' Document VAT is the sum of its five VAT amounts; rates and amounts go into a
				' second set of buckets kept apart from the sales ones.
				nTotImpIvaDocs = rowCabeceraDocu.Importe_IVA1 + rowCabeceraDocu.Importe_IVA2 + rowCabeceraDocu.Importe_IVA3 + rowCabeceraDocu.Importe_IVA4 + rowCabeceraDocu.Importe_IVA5
				
				nTotalGeneralDocu = nTotalGeneralDocu + nTotDocu 'Total
				nTotalGeneralDocuIvas = nTotalGeneralDocuIvas + nTotImpIvaDocs 'Iva
				
				arrIvaDocu(rowCabeceraDocu.IVA1) = rowCabeceraDocu.IVA1
				arrTotIvaDocu(rowCabeceraDocu.IVA1) = arrTotIvaDocu(rowCabeceraDocu.IVA1) + rowCabeceraDocu.Importe_IVA1
				arrIvaDocu(rowCabeceraDocu.IVA2) = rowCabeceraDocu.IVA2
				arrTotIvaDocu(rowCabeceraDocu.IVA2) = arrTotIvaDocu(rowCabeceraDocu.IVA2) + rowCabeceraDocu.Importe_IVA2
				arrIvaDocu(rowCabeceraDocu.IVA3) = rowCabeceraDocu.IVA3
				arrTotIvaDocu(rowCabeceraDocu.IVA3) = arrTotIvaDocu(rowCabeceraDocu.IVA3) + rowCabeceraDocu.Importe_IVA3
				arrIvaDocu(rowCabeceraDocu.IVA4) = rowCabeceraDocu.IVA4
				arrTotIvaDocu(rowCabeceraDocu.IVA4) = arrTotIvaDocu(rowCabeceraDocu.IVA4) + rowCabeceraDocu.Importe_IVA4
				arrIvaDocu(rowCabeceraDocu.IVA5) = rowCabeceraDocu.IVA5
				arrTotIvaDocu(rowCabeceraDocu.IVA5) = arrTotIvaDocu(rowCabeceraDocu.IVA5) + rowCabeceraDocu.Importe_IVA5
				
				nIda = nIda + 1
				' Kind 3 row: the customer code sits in the units column and the document total in
				' the amount column.
				dtClientes.AddDeparPlusRow(nIda, FechaMinima, rowCabeceraDocu.Codigo_Cliente, nTotDocu, 0, 0, 0, 3, rowCabeceraDocu.Nombre_Cliente, "", "", 0)
				
			Next
			
			'Y las facturas de lo realizado
			Dim taGesEspecial48IvaGes As New DsListadosEspeciales.DtEspecial48IvaGesDataTable
			Dim rowGesEspecial48IvaGes As DsListadosEspeciales.DtEspecial48IvaGesRow
			
			' Unpaid due entries dated on the report day, joined back to their invoice headers and
			' summed per customer and rate combination.
			xWhere = "FacturasVenta_Vto.Serie >= " & ParametroSQL("SerieIni") & " AND FacturasVenta_Vto.Serie <= " & ParametroSQL("SerieFin") & " AND FacturasVenta_Vto.Fecha = " & ParametroSQL("FechaIni") & " AND FacturasVenta_Vto.Pagado = 'False'"
			
			xCampos = "dbo.FacturasVenta_Cabecera.Codigo_Cliente, dbo.FacturasVenta_Cabecera.Nombre_Comercial, SUM(dbo.FacturasVenta_Cabecera.Total_Factura) AS Total, " & _
					  "dbo.FacturasVenta_Cabecera.Porcen_Iva1, SUM(dbo.FacturasVenta_Cabecera.Impor_Iva1) AS Impor1, dbo.FacturasVenta_Cabecera.Porcen_Iva2, " & _
					  "SUM(dbo.FacturasVenta_Cabecera.Impor_Iva2) AS Impor2, dbo.FacturasVenta_Cabecera.Porcen_Iva3, SUM(dbo.FacturasVenta_Cabecera.Impor_Iva3) AS Impor3, " & _
					  "dbo.FacturasVenta_Cabecera.Porcen_Iva4, SUM(dbo.FacturasVenta_Cabecera.Impor_Iva4) AS Impor4, dbo.FacturasVenta_Cabecera.Porcen_Iva5," & _
					  "SUM(dbo.FacturasVenta_Cabecera.Impor_Iva5) AS Impor5"
			xTablas = "dbo.FacturasVenta_Cabecera INNER JOIN dbo.FacturasVenta_Vto ON dbo.FacturasVenta_Cabecera.Serie = dbo.FacturasVenta_Vto.Serie " & _
					  "AND dbo.FacturasVenta_Cabecera.Num_Factura = dbo.FacturasVenta_Vto.Num_Factura"
			xGroup = "dbo.FacturasVenta_Cabecera.Codigo_Cliente, dbo.FacturasVenta_Cabecera.Nombre_Comercial, dbo.FacturasVenta_Cabecera.Porcen_Iva1, " & _
					 "dbo.FacturasVenta_Cabecera.Porcen_Iva2, dbo.FacturasVenta_Cabecera.Porcen_Iva3, dbo.FacturasVenta_Cabecera.Porcen_Iva4, dbo.FacturasVenta_Cabecera.Porcen_Iva5"
			
			Ta.FillMasivo(taGesEspecial48IvaGes, xCampos, xTablas, xWhere, "Codigo_Cliente", False, True, xGroup)
			
			' These rows add to the same pending totals and buckets as the customer documents, so
			' Tot2, Iva2 and the customer VAT table cover both sources.
			For Each rowGesEspecial48IvaGes In taGesEspecial48IvaGes.Select
				
				nTotDocu = rowGesEspecial48IvaGes.Total
				nTotImpIvaDocs = rowGesEspecial48IvaGes.Impor1 + rowGesEspecial48IvaGes.Impor2 + rowGesEspecial48IvaGes.Impor3 + rowGesEspecial48IvaGes.Impor4 + rowGesEspecial48IvaGes.Impor5
				
				nTotalGeneralDocu = nTotalGeneralDocu + nTotDocu 'Total
				nTotalGeneralDocuIvas = nTotalGeneralDocuIvas + nTotImpIvaDocs 'Iva
				
				arrIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva1) = rowGesEspecial48IvaGes.Porcen_Iva1
				arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva1) = arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva1) + rowGesEspecial48IvaGes.Impor1
				arrIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva2) = rowGesEspecial48IvaGes.Porcen_Iva2
				arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva2) = arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva2) + rowGesEspecial48IvaGes.Impor2
				arrIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva3) = rowGesEspecial48IvaGes.Porcen_Iva3
				arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva3) = arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva3) + rowGesEspecial48IvaGes.Impor3
				arrIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva4) = rowGesEspecial48IvaGes.Porcen_Iva4
				arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva4) = arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva4) + rowGesEspecial48IvaGes.Impor4
				arrIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva5) = rowGesEspecial48IvaGes.Porcen_Iva5
				arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva5) = arrTotIvaDocu(rowGesEspecial48IvaGes.Porcen_Iva5) + rowGesEspecial48IvaGes.Impor5
				
				nIda = nIda + 1
				dtClientes.AddDeparPlusRow(nIda, FechaMinima, rowGesEspecial48IvaGes.Codigo_Cliente, nTotDocu, 0, 0, 0, 3, rowGesEspecial48IvaGes.Nombre_Comercial, "", "", 0)
				
			Next
			
			' One kind 4 row for each rate with non-zero pending VAT.
			For n1 As Integer = 0 To 99
				If arrTotIvaDocu(n1) <> 0 Then
					nIda = nIda + 1
					dtIvaCliente.AddDeparPlusRow(nIda, FechaMinima, arrIvaDocu(n1), arrTotIvaDocu(n1), 0, 0, 0, 4, "", "", "", 0)
				End If
			Next
			
			' Difference per rate between sales VAT and pending VAT, listed only for rates with a
			' non-zero sales sum, so a rate found only in pending documents gives no row.
			For n As Integer = 0 To 99
				
				If arrTot(n) <> 0 Then
					
					' Example: 50 of sales VAT at rate 21 against 15 pending at the same rate
					' gives 35.
					nTotCargo = arrTot(n) - arrTotIvaDocu(n)
					nIda = nIda + 1
					dtIvaDiferencia.AddDeparPlusRow(nIda, FechaMinima, arrIvaDepar(n), nTotCargo, 0, 0, 0, 4, "", "", "", 0)
					
				End If
				
			Next
			
			' Tot1 and Iva1 carry the sales totals; Tot2 and Iva2 carry the pending totals.
			AsignarParametro("xTitulo", TituloListado, True)
			AsignarParametro("Tot1", nTotCom, True)
			AsignarParametro("Tot2", nTotalGeneralDocu, True)
			AsignarParametro("Iva1", nIva, True)
			AsignarParametro("Iva2", nTotalGeneralDocuIvas, True)
			
			
			' Binding comes last, once every table and parameter is complete.
			EnlazarListado(dtResumen)
			EnlazarSublistado("xIvaDepar", dtIvaDepar)
			EnlazarSublistado("xClientes", dtClientes)
			EnlazarSublistado("xIvaCli", dtIvaCliente) 
			EnlazarSublistado("xIvaDiferencia", dtIvaDiferencia) 
    	End Sub
	End Class
	
End Class
