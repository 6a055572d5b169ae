' Builds a per-PLU sales listing by querying six document tables (lines, menus, fast food,
' treatments, supplements and packs), each grouped and summed by PLU through Ta.FillMasivo. When
' the ConFiltro parameter is set, every query joins back to Documentos_Cabecera and adds the same
' bar, dining-room-range or delivery condition. The in-memory passes then merge the results into
' the single DtInfDos table: plain lines first, then combined lines split into base and auxiliary
' PLUs, then each secondary table in turn. A PLU already in the table has its units and amount
' added to its row, and any other PLU gets a new row. The pass order matters because the first
' pass to see a PLU fixes its description and row number. The filter text is finally passed as the
' DescParam parameter, and the table is bound to the listing.
Imports CapaUtil
Imports Traducs

Partial Public Class SalesReports3

Partial Public Class ProductSalesReport
    Inherits ParameterListing
    ''' <summary>
    ''' Accumulates the report rows across all passes. Numerico1 holds units, Numerico2 holds amount
    ''' and Numerico3 holds the PLU that later passes look rows up by. The method only adds to or
    ''' updates this table and never clears it.
    ''' </summary>
    Private DtInfDos As New DsInformes.DeparPlusDataTable

	''' <summary>
	''' Runs every query before any merging. The merge passes that follow reuse Num_Det, Des_Det,
	''' vNumElem and vPLU, so each pass resets them first.
	''' </summary>
	Protected Overrides Sub GenerarDatos()
		Dim lineas As New DsInformesDos.DtDesgloseLineasDataTable
		Dim varios As New DsInformesDos.DtDesgloseVariosDataTable
		Dim varios2 As New DsInformesDos.DtDesgloseVariosDataTable
		Dim varios3 As New DsInformesDos.DtDesgloseVariosDataTable
		Dim varios4 As New DsInformesDos.DtDesgloseVariosDataTable
		Dim varios6 As New DsInformesDos.DtDesgloseVariosDataTable

		Dim linea As DsInformesDos.DtDesgloseLineasRow


		Dim variosRow As DsInformesDos.DtDesgloseVariosRow
		Dim varios2Row As DsInformesDos.DtDesgloseVariosRow
		Dim varios3Row As DsInformesDos.DtDesgloseVariosRow
		Dim varios4Row As DsInformesDos.DtDesgloseVariosRow
		Dim varios6Row As DsInformesDos.DtDesgloseVariosRow

		Dim vCampos As String = ""
		Dim vFrom As String = ""
		Dim vGroupBy As String = ""
		Dim vOrder As String = ""


		Dim vNumLin As Decimal = 0

		Dim Tot_Uni As Decimal
		Dim Tot_Imp As Decimal

		Dim vPLU As Decimal
		Dim vNumElem As Integer
		Dim Num_Det() As Decimal = Nothing
		Dim Des_Det() As String = Nothing
		Dim Grabado As Boolean

R1:
		' When this is False, no query joins the header table and AFiltro stays empty.
		Dim FiltroFechas As Boolean = CType(ParametroSQL("ConFiltro"), Boolean)
		Dim AFiltro As String = ""

		' Each condition begins with " AND" so it can be appended to a query's filter text. A
		' TipoSeleccion other than 1, 2 or 3 leaves AFiltro empty even when filtering is on.
		If FiltroFechas Then

			If ParametroInt("TipoSeleccion") = 1 Then  '//Barra
				AFiltro = " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
			End If
			If ParametroInt("TipoSeleccion") = 2 Then  '//Salones
                ' The salon bounds are inclusive and are concatenated into the SQL as the
                ' parameter text, so FiltroSalonInicial 3 and FiltroSalonFinal 5 give Salon >= 3
                ' AND Salon <= 5.
                AFiltro = " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ")" & " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
            End If
			If ParametroInt("TipoSeleccion") = 3 Then  '//A Domicilio
				AFiltro = " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
			End If
		End If


RLineas:

		' Groups on the description and breakdown columns as well as PLU, so a single PLU can come
		' back as several summed rows. The loops in R2 to R5 rely on that and add those rows
		' together again.
		vCampos = "Documentos_Lineas.PLU, "
		vCampos += "Documentos_Lineas.PLU_Aux_Combinado, "
		vCampos += "Documentos_Lineas.Tipo_De_Auxiliar, "
		vCampos += "SUM(Documentos_Lineas.Unidades) AS Unidades, "
		vCampos += "SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, "
        vCampos += "SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, "
        vCampos += "SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto,  "
        vCampos += "Articulos.Descripcion, "
		vCampos += "Documentos_Lineas.Descripcion_Base, "
		vCampos += "Documentos_Lineas.Descripcion_Auxiliar, "
		vCampos += "Documentos_Lineas.Tipo_Desglose"


		' The header join exists only so that AFiltro can test Salon and Servicio_Domicilio.
		' Articulos is a left join, so a PLU with no article row keeps its lines with a null
		' Descripcion.
		If FiltroFechas Then
		vFrom = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON 
                                                    dbo.Documentos_Lineas.Serie= dbo.Documentos_Cabecera.Serie AND 
                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero 
                                                LEFT OUTER JOIN dbo.Articulos ON 
                                                    dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"
		Else
			vFrom = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"
		End If

        vGroupBy = "Documentos_Lineas.PLU, "
		vGroupBy += "Documentos_Lineas.PLU_Aux_Combinado, "
		vGroupBy += "Documentos_Lineas.Tipo_De_Auxiliar, "
		vGroupBy += "Articulos.Descripcion, "
		vGroupBy += "Documentos_Lineas.Descripcion_Base, "
		vGroupBy += "Documentos_Lineas.Descripcion_Auxiliar, "
		vGroupBy += "Documentos_Lineas.Tipo_Desglose"

		' Despite its name, vOrder carries the filter condition passed to FillMasivo, and the
		' query ordering is given separately as "PLU".
		vOrder = BuildFilter("Documentos_Lineas.")
		If FiltroFechas Then
            vOrder += AFiltro
        End If


        Ta.FillMasivo(lineas, vCampos, vFrom, vOrder, "PLU", False, True, vGroupBy)

RMenus:

		vCampos = "Documentos_Menus.PLU, "
		vCampos += "Documentos_Menus.Descripcion, "
		vCampos += "SUM(Documentos_Menus.Unidades) AS Unidades, "
		vCampos += "SUM(Documentos_Menus.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		' Menu rows reach the header through their parent document line (Serie, Numero and
		' Linea_Documentos), so the location filter applies to the line that holds the menu.
		If FiltroFechas Then
		vFrom = "dbo.Documentos_Menus INNER JOIN dbo.Documentos_Lineas ON 
                                                    dbo.Documentos_Menus.Serie= dbo.Documentos_Lineas.Serie AND 
                                                    dbo.Documentos_Menus.Numero = dbo.Documentos_Lineas.Numero AND 
                                                    dbo.Documentos_Menus.Linea_Documentos = dbo.Documentos_Lineas.Linea 
                                                INNER JOIN dbo.Documentos_Cabecera ON 
                                                    dbo.Documentos_Lineas.Serie= dbo.Documentos_Cabecera.Serie AND 
                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
		Else
			vFrom = "Documentos_Menus"
		End If

		vGroupBy = "Documentos_Menus.PLU, "
		vGroupBy += "Documentos_Menus.Descripcion"

		vOrder = BuildFilter("Documentos_Menus.")
		If FiltroFechas Then
            vOrder += AFiltro
        End If

        ' Menus, fast food, treatments, supplements and packs each fill their own table with the
        ' same PLU, Descripcion, Unidades and Total_Con_Rec_Dto shape, and each is merged by its
        ' own pass below.
        Ta.FillMasivo(varios, vCampos, vFrom, vOrder, "PLU", False, True, vGroupBy)

RFastfood:

		vCampos = "Documentos_Fastfood.PLU, "
		vCampos += "Documentos_Fastfood.Descripcion, "
		vCampos += "SUM(Documentos_Fastfood.Unidades) AS Unidades, "
		vCampos += "SUM(Documentos_Fastfood.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		If FiltroFechas Then
		vFrom = "dbo.Documentos_Fastfood INNER JOIN dbo.Documentos_Lineas ON 
                                                        dbo.Documentos_Fastfood.Serie = dbo.Documentos_Lineas.Serie AND
                                                        dbo.Documentos_Fastfood.Numero = dbo.Documentos_Lineas.Numero AND 
                                                        dbo.Documentos_Fastfood.Linea_Documentos = dbo.Documentos_Lineas.Linea 
                                                INNER JOIN dbo.Documentos_Cabecera ON 
                                                        dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND 
                                                        dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
		Else
			vFrom = "Documentos_Fastfood"
		End If

		vGroupBy = "Documentos_Fastfood.PLU, "
		vGroupBy += "Documentos_Fastfood.Descripcion"

		vOrder = BuildFilter("Documentos_Fastfood.")
		If FiltroFechas Then
            vOrder += AFiltro
        End If

        Ta.FillMasivo(varios2, vCampos, vFrom, vOrder, "PLU", False, True, vGroupBy)

RTratamientos:

		vCampos = "Documentos_Tratamientos.PLU, "
		vCampos += "Documentos_Tratamientos.Descripcion, "
		vCampos += "SUM(Documentos_Tratamientos.Unidades) AS Unidades, "
		vCampos += "SUM(Documentos_Tratamientos.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		' Treatments reach the header through their document line when filtering, like the
		' other passes, so the bar, dining room or delivery selection restricts them.
		If FiltroFechas Then
		vFrom = "dbo.Documentos_Tratamientos INNER JOIN dbo.Documentos_Lineas ON 
                                                        dbo.Documentos_Tratamientos.Serie = dbo.Documentos_Lineas.Serie AND 
                                                        dbo.Documentos_Tratamientos.Numero = dbo.Documentos_Lineas.Numero AND 
                                                        dbo.Documentos_Tratamientos.Linea_Documentos = dbo.Documentos_Lineas.Linea 
                                                    INNER JOIN dbo.Documentos_Cabecera ON 
                                                        dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND 
                                                        dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
		Else
			vFrom = "Documentos_Tratamientos"
		End If

		vGroupBy = "Documentos_Tratamientos.PLU, "
		vGroupBy += "Documentos_Tratamientos.Descripcion"

		vOrder = BuildFilter("Documentos_Tratamientos.")
		If FiltroFechas Then
            vOrder += AFiltro
        End If

        Ta.FillMasivo(varios3, vCampos, vFrom, vOrder, "PLU", False, True, vGroupBy)

RSuplementos:

		vCampos = "Documentos_Suplementos.PLU, "
		vCampos += "Documentos_Suplementos.Descripcion, "
		vCampos += "SUM(Documentos_Suplementos.Unidades) AS Unidades, "
		vCampos += "SUM(Documentos_Suplementos.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		If FiltroFechas Then
		vFrom = "dbo.Documentos_Suplementos INNER JOIN dbo.Documentos_Lineas ON 
                                                        dbo.Documentos_Suplementos.Serie = dbo.Documentos_Lineas.Serie AND 
                                                        dbo.Documentos_Suplementos.Numero = dbo.Documentos_Lineas.Numero AND 
                                                        dbo.Documentos_Suplementos.Linea_Documentos = dbo.Documentos_Lineas.Linea 
                                                    INNER JOIN dbo.Documentos_Cabecera ON 
                                                        dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND 
                                                        dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
		Else
			vFrom = "Documentos_Suplementos"
		End If

		vGroupBy = "Documentos_Suplementos.PLU, "
		vGroupBy += "Documentos_Suplementos.Descripcion"

		vOrder = BuildFilter("Documentos_Suplementos.")
		' Restricts this pass to supplements whose Suplemento_De_Menu is 'False'.
		vOrder += " AND (Documentos_Suplementos.Suplemento_De_Menu = 'False')"
		If FiltroFechas Then
            vOrder += AFiltro
        End If

        Ta.FillMasivo(varios4, vCampos, vFrom, vOrder, "PLU", False, True, vGroupBy)

RPacks:

		vCampos = "Documentos_Packs.PLU, "
		vCampos += "Documentos_Packs.Descripcion, "
		vCampos += "SUM(Documentos_Packs.Unidades) AS Unidades, "
		vCampos += "SUM(Documentos_Packs.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto"

		If FiltroFechas Then
		vFrom = "dbo.Documentos_Packs INNER JOIN dbo.Documentos_Lineas ON 
                                                dbo.Documentos_Packs.Serie = dbo.Documentos_Lineas.Serie AND 
                                                dbo.Documentos_Packs.Numero = dbo.Documentos_Lineas.Numero AND 
                                                dbo.Documentos_Packs.Linea_Documentos = dbo.Documentos_Lineas.Linea
                                            INNER JOIN dbo.Documentos_Cabecera ON 
                                                dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND 
                                                dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
		Else
			vFrom = "Documentos_Packs"
		End If

		vGroupBy = "Documentos_Packs.PLU, "
		vGroupBy += "Documentos_Packs.Descripcion"

		vOrder = BuildFilter("Documentos_Packs.")
		If FiltroFechas Then
            vOrder += AFiltro
        End If

        Ta.FillMasivo(varios6, vCampos, vFrom, vOrder, "PLU", False, True, vGroupBy)


R2:
		' vNumElem is the last used index, so -1 means empty. If nothing qualifies it stays -1,
		' and the "For 0 To vNumElem" loops then never touch the Nothing arrays.
		vNumElem = -1
		vPLU = -1

		For Each linea In lineas
			' Compares only with the last PLU that was kept, so repeats collapse when rows of one
			' PLU arrive together. Rows skipped by the tests below do not update vPLU.
			If linea.PLU = vPLU Then Continue For
			' Combined lines are left for R4 and R5, and only rows with Tipo_Desglose 0 are
			' listed.
			If linea.PLU_Aux_Combinado > 0 Then Continue For
			If linea.Tipo_Desglose <> 0 Then Continue For   '//Solo informo los deparmentos propios


			vPLU = linea.PLU
			vNumElem += 1
			' The first entry creates the arrays and each later one grows them by one with ReDim
			' Preserve, keeping Num_Det and Des_Det index-aligned.
			If vNumElem = 0 Then
				ReDim Num_Det(0)
				ReDim Des_Det(0)
			Else
				ReDim Preserve Num_Det(vNumElem)
				ReDim Preserve Des_Det(vNumElem)
			End If
			Num_Det(vNumElem) = vPLU
			If linea.IsDescripcionNull Then
				Des_Det(vNumElem) = ""
			Else
				Des_Det(vNumElem) = linea.Descripcion
			End If

		Next


R3:
		For vtemp = 0 To vNumElem


			' This filter does not test Tipo_Desglose, so once a PLU is listed, all of its
			' uncombined rows are summed. For example, two grouped rows for PLU 7 with 2 and 3
			' units give one report row with 5 units.
			For Each linea In lineas.Select("PLU = " & Num_Det(vtemp) & " AND PLU_Aux_Combinado <= 0")
				Tot_Uni += linea.Unidades
				Tot_Imp += linea.Total_Con_Rec_Dto
			Next

			vNumLin += 1
			' Every row of this pass is new, because the table starts this pass empty. vNumLin
			' keeps counting across all later passes.
			DtInfDos.AddDeparPlusRow(vNumLin, zSQL.FechaMinima, Tot_Uni, Tot_Imp, Num_Det(vtemp), 0, 0, 0, Des_Det(vtemp), "", "", 0)
			Tot_Uni = 0
			Tot_Imp = 0
		Next

R4:

		' Rebuilds the list for combined lines. This first loop collects base PLUs, whose
		' description is Descripcion_Base followed by translated text 6176 or 6177, chosen by
		' Tipo_De_Auxiliar.
		vNumElem = -1
		vPLU = -1
		Num_Det = Nothing
		Des_Det = Nothing

		For Each linea In lineas
			If linea.PLU = vPLU Then Continue For
			If linea.PLU_Aux_Combinado <= 0 Then Continue For
			If linea.Tipo_De_Auxiliar <= 0 Then Continue For
			If linea.Tipo_Desglose <> 0 Then Continue For   '//Solo informo los deparmentos propios

			vPLU = linea.PLU
			vNumElem += 1
			If vNumElem = 0 Then
				ReDim Num_Det(0)
				ReDim Des_Det(0)
			Else
				ReDim Preserve Num_Det(vNumElem)
				ReDim Preserve Des_Det(vNumElem)
			End If
			Num_Det(vNumElem) = vPLU
			' A Tipo_De_Auxiliar other than 1 or 2 leaves this entry's description as Nothing.
			If linea.Tipo_De_Auxiliar = 1 Then
				Des_Det(vNumElem) = linea.Descripcion_Base & " " & Traduc(6176)
			End If
			If linea.Tipo_De_Auxiliar = 2 Then
				Des_Det(vNumElem) = linea.Descripcion_Base & " " & Traduc(6177)
			End If

		Next


		' // recorrer lineas , tomar PLU_Aux_Combinado
		Dim AuxiliarOk As Boolean = False
		' Adds the auxiliary PLUs of the same combined lines. It checks the whole list, base
		' entries included, so a PLU already present is not added twice, wherever it appeared.
		For Each linea In lineas
			If linea.PLU_Aux_Combinado <= 0 Then Continue For
			If linea.Tipo_De_Auxiliar <= 0 Then Continue For
			If linea.Tipo_Desglose <> 0 Then Continue For   '//Solo informo los deparmentos propios

			' AuxiliarOk is reset for each candidate and set only on an exact match, after which
			' Exit For stops the search.
			For vtemp = 0 To vNumElem
				AuxiliarOk = False
				If Num_Det(vtemp) = linea.PLU_Aux_Combinado Then
					AuxiliarOk = True
					Exit For
				End If
			Next

			If AuxiliarOk = True Then Continue For

			vPLU = linea.PLU_Aux_Combinado
			vNumElem += 1
			If vNumElem = 0 Then
				ReDim Num_Det(0)
				ReDim Des_Det(0)
			Else
				ReDim Preserve Num_Det(vNumElem)
				ReDim Preserve Des_Det(vNumElem)
			End If
			Num_Det(vNumElem) = vPLU

			If linea.Tipo_De_Auxiliar = 1 Then
				Des_Det(vNumElem) = linea.Descripcion_Auxiliar & " " & Traduc(6176)
			End If
			If linea.Tipo_De_Auxiliar = 2 Then
				Des_Det(vNumElem) = linea.Descripcion_Auxiliar & " " & Traduc(6177)
			End If

		Next



R5:


		Tot_Uni = 0
		Tot_Imp = 0
		For CVPLU = 0 To vNumElem
			' Matches rows where the listed PLU is either the base or the auxiliary of a combined
			' line. Units count in full for both sides, while the amount takes the side's own
			' share. For example, base 10 with auxiliary 20, 3 units, base total 6 and auxiliary
			' total 2 gives PLU 10 3 units and 6, and PLU 20 3 units and 2.
			For Each linea In lineas.Select("(PLU = " & Num_Det(CVPLU) & " OR PLU_Aux_Combinado = " & Num_Det(CVPLU) & ") AND (PLU_Aux_Combinado > 0)")
				Tot_Uni += linea.Unidades
				If linea.PLU = Num_Det(CVPLU) Then
					Tot_Imp += linea.Total_Base_Comb_Con_Rec_Dto
				Else
					Tot_Imp += linea.Total_Aux_Comb_Con_Rec_Dto
				End If
			Next

			Grabado = False
			' Merges into a row that R3 already wrote for this PLU, keeping that row's description
			' and number. Only when no such row exists does it add a new one.
			For Each row As CapaDatosProcesos.DsInformes.DeparPlusRow In DtInfDos.Select("Numerico3 = " & Num_Det(CVPLU))
				row.Numerico1 += Tot_Uni
				row.Numerico2 += Tot_Imp

				Grabado = True
			Next

			If Grabado = False Then
				vNumLin += 1
				DtInfDos.AddDeparPlusRow(vNumLin, zSQL.FechaMinima, Tot_Uni, Tot_Imp, Num_Det(CVPLU), 0, 0, 0, Des_Det(CVPLU), "", "", 0)
			End If


			Tot_Uni = 0
			Tot_Imp = 0
		Next


R7:

		vNumElem = -1
		vPLU = -1
		Num_Det = Nothing
		Des_Det = Nothing

		' The menu pass uses the same collect, sum and merge steps as R5. The fast food,
		' treatment, supplement and pack passes below repeat them unchanged on their own tables.
		For Each variosRow In varios
			If variosRow.PLU = vPLU Then Continue For

			vPLU = variosRow.PLU
			vNumElem += 1
			If vNumElem = 0 Then
				ReDim Num_Det(0)
				ReDim Des_Det(0)
			Else
				ReDim Preserve Num_Det(vNumElem)
				ReDim Preserve Des_Det(vNumElem)
			End If
			Num_Det(vNumElem) = vPLU
			' The first row seen for a PLU gives its description. This description is used only if
			' no earlier pass already created the PLU's row.
			Des_Det(vNumElem) = variosRow.Descripcion
		Next

		Tot_Uni = 0
		Tot_Imp = 0

		For vtemp = 0 To vNumElem

			For Each variosRow In varios.Select("PLU = " & Num_Det(vtemp))
				Tot_Uni += variosRow.Unidades
				Tot_Imp += variosRow.Total_Con_Rec_Dto
			Next

			Grabado = False
			' Adding to an existing row lets a PLU sold both as a line and inside a menu report
			' one combined total.
			For Each row As CapaDatosProcesos.DsInformes.DeparPlusRow In DtInfDos.Select("Numerico3 = " & Num_Det(vtemp))
				row.Numerico1 += Tot_Uni
				row.Numerico2 += Tot_Imp

				Grabado = True
			Next
			If Grabado = False Then
				vNumLin += 1
				DtInfDos.AddDeparPlusRow(vNumLin, zSQL.FechaMinima, Tot_Uni, Tot_Imp, Num_Det(vtemp), 0, 0, 0, Des_Det(vtemp), "", "", 0)
			End If

			Tot_Uni = 0
			Tot_Imp = 0
		Next


RVarios2:

		vNumElem = -1
		vPLU = -1
		Num_Det = Nothing
		Des_Det = Nothing

		For Each varios2Row In varios2
			If varios2Row.PLU = vPLU Then Continue For

			vPLU = varios2Row.PLU
			vNumElem += 1
			If vNumElem = 0 Then
				ReDim Num_Det(0)
				ReDim Des_Det(0)
			Else
				ReDim Preserve Num_Det(vNumElem)
				ReDim Preserve Des_Det(vNumElem)
			End If
			Num_Det(vNumElem) = vPLU
			Des_Det(vNumElem) = varios2Row.Descripcion
		Next

		Tot_Uni = 0
		Tot_Imp = 0

		For vtemp = 0 To vNumElem

			For Each varios2Row In varios2.Select("PLU = " & Num_Det(vtemp))
				Tot_Uni += varios2Row.Unidades
				Tot_Imp += varios2Row.Total_Con_Rec_Dto
			Next

			Grabado = False
			For Each row As CapaDatosProcesos.DsInformes.DeparPlusRow In DtInfDos.Select("Numerico3 = " & Num_Det(vtemp))
				row.Numerico1 += Tot_Uni
				row.Numerico2 += Tot_Imp

				Grabado = True
			Next

			If Grabado = False Then
				vNumLin += 1
				DtInfDos.AddDeparPlusRow(vNumLin, zSQL.FechaMinima, Tot_Uni, Tot_Imp, Num_Det(vtemp), 0, 0, 0, Des_Det(vtemp), "", "", 0)
			End If

			Tot_Uni = 0
			Tot_Imp = 0
		Next

R8:
		vNumElem = -1
		vPLU = -1
		Num_Det = Nothing
		Des_Det = Nothing

		For Each varios3Row In varios3
			If varios3Row.PLU = vPLU Then Continue For

			vPLU = varios3Row.PLU
			vNumElem += 1
			If vNumElem = 0 Then
				ReDim Num_Det(0)
				ReDim Des_Det(0)
			Else
				ReDim Preserve Num_Det(vNumElem)
				ReDim Preserve Des_Det(vNumElem)
			End If
			Num_Det(vNumElem) = vPLU
			Des_Det(vNumElem) = varios3Row.Descripcion
		Next

		Tot_Uni = 0
		Tot_Imp = 0
		For vtemp = 0 To vNumElem

			For Each varios3Row In varios3.Select("PLU = " & Num_Det(vtemp))
				Tot_Uni += varios3Row.Unidades
				Tot_Imp += varios3Row.Total_Con_Rec_Dto
			Next

			Grabado = False
			For Each row As CapaDatosProcesos.DsInformes.DeparPlusRow In DtInfDos.Select("Numerico3 = " & Num_Det(vtemp))
				row.Numerico1 += Tot_Uni
				row.Numerico2 += Tot_Imp

				Grabado = True
			Next
			If Grabado = False Then
				vNumLin += 1
				DtInfDos.AddDeparPlusRow(vNumLin, zSQL.FechaMinima, Tot_Uni, Tot_Imp, Num_Det(vtemp), 0, 0, 0, Des_Det(vtemp), "", "", 0)
			End If

			Tot_Uni = 0
			Tot_Imp = 0
		Next

R9:
		vNumElem = -1
		vPLU = -1
		Num_Det = Nothing
		Des_Det = Nothing

		For Each varios4Row In varios4
			If varios4Row.PLU = vPLU Then Continue For

			vPLU = varios4Row.PLU
			vNumElem += 1
			If vNumElem = 0 Then
				ReDim Num_Det(0)
				ReDim Des_Det(0)
			Else
				ReDim Preserve Num_Det(vNumElem)
				ReDim Preserve Des_Det(vNumElem)
			End If
			Num_Det(vNumElem) = vPLU
			Des_Det(vNumElem) = varios4Row.Descripcion
		Next

		Tot_Uni = 0
		Tot_Imp = 0
		For vtemp = 0 To vNumElem

			For Each varios4Row In varios4.Select("PLU = " & Num_Det(vtemp))
				Tot_Uni += varios4Row.Unidades
				Tot_Imp += varios4Row.Total_Con_Rec_Dto
			Next

			Grabado = False
			For Each row As CapaDatosProcesos.DsInformes.DeparPlusRow In DtInfDos.Select("Numerico3 = " & Num_Det(vtemp))
				row.Numerico1 += Tot_Uni
				row.Numerico2 += Tot_Imp

				Grabado = True
			Next
			If Grabado = False Then
				vNumLin += 1
				DtInfDos.AddDeparPlusRow(vNumLin, zSQL.FechaMinima, Tot_Uni, Tot_Imp, Num_Det(vtemp), 0, 0, 0, Des_Det(vtemp), "", "", 0)
			End If

			Tot_Uni = 0
			Tot_Imp = 0
		Next

		'//Dentro de Packs solo estamos contemplando el Base
		'//en el caso de que tenga producto de Menu (premios), de momento no
		'//se suman en el mismo PLU, solo cuenta los del packs.
R10:
		vNumElem = -1
		vPLU = -1
		Num_Det = Nothing
		Des_Det = Nothing

		' Pack rows are summed under the pack rows' own PLU, as the comment above notes.
		For Each varios6Row In varios6
			If varios6Row.PLU = vPLU Then Continue For

			vPLU = varios6Row.PLU
			vNumElem += 1
			If vNumElem = 0 Then
				ReDim Num_Det(0)
				ReDim Des_Det(0)
			Else
				ReDim Preserve Num_Det(vNumElem)
				ReDim Preserve Des_Det(vNumElem)
			End If
			Num_Det(vNumElem) = vPLU
			Des_Det(vNumElem) = varios6Row.Descripcion
		Next

		Tot_Uni = 0
		Tot_Imp = 0
		For vtemp = 0 To vNumElem

			For Each varios6Row In varios6.Select("PLU = " & Num_Det(vtemp))
				Tot_Uni += varios6Row.Unidades
				Tot_Imp += varios6Row.Total_Con_Rec_Dto
			Next

			Grabado = False
			For Each row As CapaDatosProcesos.DsInformes.DeparPlusRow In DtInfDos.Select("Numerico3 = " & Num_Det(vtemp))
				row.Numerico1 += Tot_Uni
				row.Numerico2 += Tot_Imp

				Grabado = True
			Next
			If Grabado = False Then
				vNumLin += 1
				DtInfDos.AddDeparPlusRow(vNumLin, zSQL.FechaMinima, Tot_Uni, Tot_Imp, Num_Det(vtemp), 0, 0, 0, Des_Det(vtemp), "", "", 0)
			End If

			Tot_Uni = 0
			Tot_Imp = 0
		Next


		' Builds the text shown as DescParam. It follows the same TipoSeleccion cases as AFiltro
		' and stays empty when filtering is off or the type is not 1 to 3.
		Dim ADesc As String = ""
		If FiltroFechas Then

			If ParametroInt("TipoSeleccion") = 1 Then  '//Barra
				ADesc = "Filtrado por : BARRA"
			End If
			If ParametroInt("TipoSeleccion") = 2 Then  '//Salones
				ADesc = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
			End If
			If ParametroInt("TipoSeleccion") = 3 Then  '//A Domicilio
				ADesc = "Filtrado por : SERVICIO A DOMICILIO"
			End If


		End If
		AsignarParametro("DescParam", ADesc, True)

		' Binding happens only after every pass has written to DtInfDos, so the listing sees the
		' merged totals.
		EnlazarListado(DtInfDos)
	End Sub


End Class

End Class
