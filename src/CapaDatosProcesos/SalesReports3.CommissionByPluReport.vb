' Builds a per-waiter commission report by article from aggregated sales lines. It reads the
' report parameters and loads the waiters in the employee range. It then fetches grouped document
' lines limited by date, terminal or terminal group, shift, employee and optionally salon or
' delivery, and computes each waiter's commission per article code. Lines of plain articles are
' handled in a first pass using the line total. Combined or auxiliary lines are handled in a
' second pass that splits each line's amount between its base and auxiliary codes. Both passes
' append to TablaGeneral, which is bound to the listing together with a text describing the ticket
' filter.
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaRecursos
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Partial Public Class CommissionByPluReport
        Inherits ParameterListing
        ''' <summary>
        ''' Grouped sales lines filled once by FillMasivo; every later loop and Select in
        ''' GenerarDatos reads from it, so it must be filled before either commission pass runs.
        ''' </summary>
        Private ComisionPLUTable As New DsInformes.DtComisionPLUDataTable
        ''' <summary>
        ''' Output table; both passes append commission rows and nothing here clears it, so after
        ''' GenerarDatos it holds the rows of both passes.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Overrides the listing's data step: builds the SQL filters from the parameters, fills the
        ''' two tables, runs the base pass and then the auxiliary/combined pass, and finally binds
        ''' TablaGeneral.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim zDtsPLUs As DsInformes.DtComisionPLURow


            ' One instance is reused for every lookup; Leer loads the article for a code and
            ' exposes it through Article, and when Leer returns False the percentage stays 0 so no
            ' commission row is written.
            Dim zFicPLUs As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
            Dim zCam As New DsCamareros.CamarerosDataTable

            Dim zWhereCamareros As String = ""

            Dim zFiltradosPorTickets As Boolean
            Dim zEmpleadoInicial As Integer
            Dim zEmpleadoFinal As Integer

            ' ConFiltro decides two things that must agree: whether the header filters are
            ' appended to the line filter and whether the join to Documentos_Cabecera is built,
            ' since those filters use header columns.
            zFiltradosPorTickets = ParametroSQL("ConFiltro")

            zEmpleadoInicial = ParametroInt("EmpleadoInicial")
            zEmpleadoFinal = ParametroInt("EmpleadoFinal")

            ' Inclusive code range; if the initial code is above the final one no waiters load,
            ' and both passes, which loop over waiters, add nothing.
            zWhereCamareros = "Codigo" & " >= " & zSQL.Numero(zEmpleadoInicial) & " AND " & _
                                      "Codigo" & " <= " & zSQL.Numero(zEmpleadoFinal)

            'camareros
            Ta.FillMasivo(zCam, "*", "Camareros", zWhereCamareros, "Codigo", False, True, "")

            Dim zWhereLineas As String = ""

            ' ParametroSQL returns values already in SQL literal form (compared against "'T'"), so
            ' they are spliced directly into the filter text; 'T' uses the raw terminal range and
            ' lines of Tipo 4 are excluded in every option.
            If ParametroSQL("OpcionListar") = "'T'" Then

                ' A Turno of 'T' means all shifts, so that branch omits the Turno condition; any
                ' other value is matched exactly.
                If ParametroSQL("Turno") = "'T'" Then
                    zWhereLineas = "Documentos_Lineas.Tipo <> 4 AND " & _
                                   "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & _
                                   "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & _
                                   "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                                   "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                                    "Documentos_Lineas.Empleado >= " & zSQL.Numero(zEmpleadoInicial) & " AND " & _
                                    "Documentos_Lineas.Empleado <= " & zSQL.Numero(zEmpleadoFinal)

                Else
                    zWhereLineas = "Documentos_Lineas.Tipo <> 4 AND " & _
                                    "Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND " & _
                                    "Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & " AND " & _
                                    "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                                    "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                                    "Documentos_Lineas.Turno = " & ParametroSQL("Turno") & " AND " & _
                                     "Documentos_Lineas.Empleado >= " & zSQL.Numero(zEmpleadoInicial) & " AND " & _
                                     "Documentos_Lineas.Empleado <= " & zSQL.Numero(zEmpleadoFinal)
                End If


            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ' For 'L' the terminal range is turned into a condition with the Documentos_Lineas
                ' prefix; an empty "()" becomes Terminal = 0, and the replacement keeps spaces on
                ' both sides because the surrounding "AND" pieces add none.
                Dim zWhereTerminales As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")  'TERMINALES
                If zWhereTerminales.Trim = "()" Then
                    zWhereTerminales = " (Documentos_Lineas.Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    zWhereLineas = "Documentos_Lineas.Tipo <> 4 AND" & zWhereTerminales & "AND " &
                                   "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                                   "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                                   "Documentos_Lineas.Empleado >= " & zSQL.Numero(zEmpleadoInicial) & " AND " & _
                                   "Documentos_Lineas.Empleado <= " & zSQL.Numero(zEmpleadoFinal)

                Else
                    zWhereLineas = "Documentos_Lineas.Tipo <> 4 AND" & zWhereTerminales & "AND " &
                                   "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                                   "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                                   "Documentos_Lineas.Turno = " & ParametroSQL("Turno") & " AND " & _
                                    "Documentos_Lineas.Empleado >= " & zSQL.Numero(zEmpleadoInicial) & " AND " & _
                                    "Documentos_Lineas.Empleado <= " & zSQL.Numero(zEmpleadoFinal)
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                ' Same shape as the 'L' case, but the condition comes from the terminal group
                ' filter builder, with the same "()" replacement.
                Dim zWhereProductos As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If zWhereProductos.Trim = "()" Then
                    zWhereProductos = " (Documentos_Lineas.Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    zWhereLineas = "Documentos_Lineas.Tipo <> 4 AND" & zWhereProductos & "AND " &
                                   "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                                   "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                                   "Documentos_Lineas.Empleado >= " & zSQL.Numero(zEmpleadoInicial) & " AND " & _
                                   "Documentos_Lineas.Empleado <= " & zSQL.Numero(zEmpleadoFinal)
                Else
                    zWhereLineas = "Documentos_Lineas.Tipo <> 4 AND" & zWhereProductos & "AND " &
                                   "Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND " & _
                                   "Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & " AND " & _
                                   "Documentos_Lineas.Turno = " & ParametroSQL("Turno") & " AND " & _
                                    "Documentos_Lineas.Empleado >= " & zSQL.Numero(zEmpleadoInicial) & " AND " & _
                                    "Documentos_Lineas.Empleado <= " & zSQL.Numero(zEmpleadoFinal)
                End If
            End If

            ' TipoSeleccion 1 keeps salon-0 non-delivery tickets, 2 keeps a salon range excluding
            ' delivery, 3 keeps salon-0 delivery tickets; any other value appends nothing.
            If zFiltradosPorTickets Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    zWhereLineas += " AND " & "(Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    zWhereLineas = zWhereLineas & " AND " & "(Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & " AND " & _
                                       "Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ") AND " & "(Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    zWhereLineas += " AND " & "(Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If

            End If


            Dim zCampos As String = ""
            Dim zTablas As String = ""

            ' Only the three totals are summed; the other columns identify a line, and the passes
            ' later choose between the plain total and the base or auxiliary share.
            zCampos = "Documentos_Lineas.Empleado, " & _
                            "Documentos_Lineas.PLU, " & _
                            "Documentos_Lineas.PLU_Aux_Combinado, " & _
                            "Documentos_Lineas.Tipo_De_Auxiliar, " & _
                            "Documentos_Lineas.Descripcion_Base, " & _
                            "Documentos_Lineas.Descripcion_Auxiliar, " & _
                            "Articulos.Descripcion AS DescripcionPLU, " & _
                            vbTab & "SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto," & _
                            " SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto," & _
                            " SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto"

            If zFiltradosPorTickets Then
                ' Lines join their header on Serie and Numero; the left join to Articulos keeps
                ' lines whose PLU has no article, which leaves DescripcionPLU null.
                zTablas = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON " & vbCrLf & _
                                   "                                                    dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND " & vbCrLf & _
                                   "                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero  " & vbCrLf & _
                                   "                                                LEFT OUTER JOIN dbo.Articulos ON " & vbCrLf & _
                                   "                                                    dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"
            Else
                zTablas = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"

            End If

            ' Repeats every non-aggregated column of zCampos, which SQL requires of a grouping
            ' when SUM is in the select list.
            Dim zOrders As String = "Documentos_Lineas.Empleado, " & _
                                    "Documentos_Lineas.PLU, " & _
                                    "Documentos_Lineas.PLU_Aux_Combinado, " & _
                                    "Documentos_Lineas.Tipo_De_Auxiliar, " & _
                                    "Documentos_Lineas.Descripcion_Base, " & _
                                    "Documentos_Lineas.Descripcion_Auxiliar, " & _
                                    "Articulos.Descripcion"

            Ta.FillMasivo(ComisionPLUTable, zCampos, zTablas, zWhereLineas, "PLU", False, True, zOrders)


            ' zNumPLUs holds the last valid index, so -1 means an empty list and the loops "0 To
            ' zNumPLUs" then run zero times.
            Dim zNumPLUs As Integer = -1
            Dim zPLU As Decimal = -1
            Dim zPLUs() As Decimal = Nothing
            Dim zDescrPLUs() As String = Nothing

            For Each zDtsPLUs In ComisionPLUTable
                ' Duplicates are detected only against the last code added, so this relies on the
                ' rows of one PLU arriving together.
                If zDtsPLUs.PLU <> zPLU Then
                    If zDtsPLUs.PLU_Aux_Combinado <= 0 Then
                        zPLU = zDtsPLUs.PLU
                        zNumPLUs += 1
                        If zNumPLUs = 0 Then
                            ReDim zPLUs(0)
                            ReDim zDescrPLUs(0)
                        Else
                            ReDim Preserve zPLUs(zNumPLUs)
                            ReDim Preserve zDescrPLUs(zNumPLUs)
                        End If
                        zPLUs(zNumPLUs) = zPLU
                        ' A null description comes from the left join finding no article; the
                        ' fallback uses translated text between asterisks.
                        If Not zDtsPLUs.IsDescripcionPLUNull() Then
                            zDescrPLUs(zNumPLUs) = zDtsPLUs.DescripcionPLU
                        Else
                            zDescrPLUs(zNumPLUs) = "**" & Traduc(13192) & "**" 'Auxiliar combinado
                        End If
                    End If
                End If
            Next

            Dim zTotalPrecioData As Decimal
            Dim zPorComision As Decimal = 0
            Dim zProdComision As Boolean = False
            Dim zImporteComision As Decimal = 0
            Dim zHayTotal As Boolean

            'Buscamos primero lineas de precio base normal

            For Each zRowCamarero As CapaDatos.DsCamareros.CamarerosRow In zCam.Select("", "Codigo")

                ' Waiters are visited in Codigo order and, for each one, every base PLU in list
                ' order, so report rows come out grouped by waiter.
                For i As Integer = 0 To zNumPLUs

                    zHayTotal = False
                    ' Selects this waiter's plain lines of this PLU; the Decimal code and waiter
                    ' code are concatenated into the DataTable filter expression.
                    Dim zFilasBase() As DataRow = ComisionPLUTable.Select("PLU = " & zPLUs(i) & " AND PLU_Aux_Combinado <= 0 AND Empleado = " & zRowCamarero.Codigo)

                    For Each zDtsPLUs In zFilasBase

                        ' Accumulates from 0; the variable is only zeroed after each PLU, so the
                        ' reset below is what keeps totals from carrying into the next code or
                        ' waiter.
                        zTotalPrecioData = zTotalPrecioData + zDtsPLUs.Total_Con_Rec_Dto

                        zHayTotal = True

                    Next

                    If zHayTotal Then

                        ' Reset so a previous article's percentage cannot leak in when Leer fails
                        ' or Tipo_Comision matches none of the five cases.
                        zPorComision = 0
                        zProdComision = False

                        If zFicPLUs.Leer(zPLUs(i)) Then
                            zProdComision = zFicPLUs.Article.Es_Comisionable
                            ' Tipo_Comision picks one of the article's five percentages; a value
                            ' outside 1 to 5 leaves 0, which suppresses the row.
                            If zRowCamarero.Tipo_Comision = 1 Then
                                zPorComision = zFicPLUs.Article.Por_Comision1
                            End If
                            If zRowCamarero.Tipo_Comision = 2 Then
                                zPorComision = zFicPLUs.Article.Por_Comision2
                            End If
                            If zRowCamarero.Tipo_Comision = 3 Then
                                zPorComision = zFicPLUs.Article.Por_Comision3
                            End If
                            If zRowCamarero.Tipo_Comision = 4 Then
                                zPorComision = zFicPLUs.Article.Por_Comision4
                            End If
                            If zRowCamarero.Tipo_Comision = 5 Then
                                zPorComision = zFicPLUs.Article.Por_Comision5
                            End If
                        End If

                        If zProdComision = True And zPorComision > 0 Then
                            ' Percentage of the accumulated total, e.g. total 250 at 4 gives 250 *
                            ' 4 / 100 = 10.
                            zImporteComision = (zTotalPrecioData * zPorComision) / 100
                            ' The first column receives the PLU's position in the current list, so
                            ' positions restart at 0 in the second pass; the date is
                            ' zSQL.FechaMinima and the waiter code and name fill their columns.
                            TablaGeneral.AddGeneralRow(i, zSQL.FechaMinima, zPLUs(i), zTotalPrecioData, zPorComision, zImporteComision, 0, 0, 0, 0, 0, 0, CInt(zRowCamarero.Codigo), 0, 0, 0, 0, zDescrPLUs(i), zRowCamarero.Nombre, "", "", "", "", "", "", "", "")

                        End If

                    End If

                    ' Cleared on every iteration, including PLUs with no lines, so each PLU/waiter
                    ' pair starts from zero.
                    zTotalPrecioData = 0
                    zImporteComision = 0

                Next
            Next

            'Y ahora las de auxiliar y/o combinado

            zNumPLUs = -1
            ' Rebuilds the code list from scratch for combined and auxiliary lines; the
            ' description array is rebuilt with it so indices stay paired.
            zPLU = -1
            zPLUs = Nothing
            zDescrPLUs = Nothing


            For Each zDtsPLUs In ComisionPLUTable
                ' Only lines that have an auxiliary code and an auxiliary type contribute codes;
                ' their base PLU is listed first, with the same adjacent-duplicate check as the
                ' first pass.
                If zDtsPLUs.PLU_Aux_Combinado > 0 AndAlso zDtsPLUs.Tipo_De_Auxiliar > 0 Then
                    If zDtsPLUs.PLU <> zPLU Then

                        zPLU = zDtsPLUs.PLU
                        zNumPLUs += 1
                        If zNumPLUs = 0 Then
                            ReDim zPLUs(0)
                            ReDim zDescrPLUs(0)
                        Else
                            ReDim Preserve zPLUs(zNumPLUs)
                            ReDim Preserve zDescrPLUs(zNumPLUs)
                        End If
                        zPLUs(zNumPLUs) = zPLU
                        ' Types 1 and 2 add a units or grams suffix to the base description; any
                        ' other type leaves the entry Nothing.
                        If zDtsPLUs.Tipo_De_Auxiliar = 1 Then
                            zDescrPLUs(zNumPLUs) = zDtsPLUs.Descripcion_Base & " " & Traduc(6176) 'Unidades
                        End If
                        If zDtsPLUs.Tipo_De_Auxiliar = 2 Then
                            zDescrPLUs(zNumPLUs) = zDtsPLUs.Descripcion_Base & " " & Traduc(6177) 'Gramos
                        End If

                    End If
                End If
            Next

            Dim zEncontroPLU As Boolean = False


            ' Adds each auxiliary code not already present; the search covers the base codes just
            ' added too, so a code that is both base and auxiliary appears once.
            For Each zDtsPLUs In ComisionPLUTable
                If zDtsPLUs.PLU_Aux_Combinado > 0 AndAlso zDtsPLUs.Tipo_De_Auxiliar > 0 Then
                    For i As Integer = 0 To zNumPLUs
                        zEncontroPLU = False
                        ' zEncontroPLU is reset before each comparison and Exit For keeps the True
                        ' value, so after the loop it reflects whether any entry matched.
                        If zPLUs(i) = zDtsPLUs.PLU_Aux_Combinado Then
                            zEncontroPLU = True
                            Exit For
                        End If
                    Next

                    If Not zEncontroPLU Then
                        zPLU = zDtsPLUs.PLU_Aux_Combinado
                        zNumPLUs += 1
                        If zNumPLUs = 0 Then
                            ReDim zPLUs(0)
                            ReDim zDescrPLUs(0)
                        Else
                            ReDim Preserve zPLUs(zNumPLUs)
                            ReDim Preserve zDescrPLUs(zNumPLUs)
                        End If
                        zPLUs(zNumPLUs) = zPLU
                        If zDtsPLUs.Tipo_De_Auxiliar = 1 Then
                            zDescrPLUs(zNumPLUs) = zDtsPLUs.Descripcion_Auxiliar & " " & Traduc(6176) 'Unidades
                        End If
                        If zDtsPLUs.Tipo_De_Auxiliar = 2 Then
                            zDescrPLUs(zNumPLUs) = zDtsPLUs.Descripcion_Auxiliar & " " & Traduc(6177) 'Gramos
                        End If


                    End If
                End If
            Next

            ' Zeroed before the second pass, which accumulates the same way as the first.
            zTotalPrecioData = 0


            For Each zRowCamarero As CapaDatos.DsCamareros.CamarerosRow In zCam.Select("", "Codigo")

                For i As Integer = 0 To zNumPLUs

                    zHayTotal = False
                    ' Takes this waiter's combined lines where the code is either the base or the
                    ' auxiliary side; unlike the list-building loops this filter does not test
                    ' Tipo_De_Auxiliar.
                    Dim zFilasAux() As DataRow = ComisionPLUTable.Select("(PLU = " & zPLUs(i) & " OR PLU_Aux_Combinado = " & zPLUs(i) & ") AND (PLU_Aux_Combinado > 0) AND Empleado = " & zRowCamarero.Codigo)

                    For Each zDtsPLUs In zFilasAux
                        ' A line credits each side with its own share, e.g. base 100 and auxiliary
                        ' 200 with shares 3 and 1.5 add 3 to code 100 and 1.5 to code 200; a line
                        ' whose base and auxiliary codes are equal counts only its base share.
                        If zDtsPLUs.PLU = zPLUs(i) Then
                            zTotalPrecioData = zTotalPrecioData + zDtsPLUs.Total_Base_Comb_Con_Rec_Dto
                            zHayTotal = True
                        Else
                            zTotalPrecioData = zTotalPrecioData + zDtsPLUs.Total_Aux_Comb_Con_Rec_Dto
                            zHayTotal = True
                        End If
                    Next

                    If zHayTotal Then

                        zPorComision = 0
                        zProdComision = False

                        ' Same percentage selection as the first pass, applied to the split total
                        ' of a base or auxiliary code.
                        If zFicPLUs.Leer(zPLUs(i)) Then
                            zProdComision = zFicPLUs.Article.Es_Comisionable
                            If zRowCamarero.Tipo_Comision = 1 Then
                                zPorComision = zFicPLUs.Article.Por_Comision1
                            End If
                            If zRowCamarero.Tipo_Comision = 2 Then
                                zPorComision = zFicPLUs.Article.Por_Comision2
                            End If
                            If zRowCamarero.Tipo_Comision = 3 Then
                                zPorComision = zFicPLUs.Article.Por_Comision3
                            End If
                            If zRowCamarero.Tipo_Comision = 4 Then
                                zPorComision = zFicPLUs.Article.Por_Comision4
                            End If
                            If zRowCamarero.Tipo_Comision = 5 Then
                                zPorComision = zFicPLUs.Article.Por_Comision5
                            End If
                        End If

                        If zProdComision = True And zPorComision > 0 Then
                            ' Example: a split total of 4.5 at 10 percent gives 0.45.
                            zImporteComision = (zTotalPrecioData * zPorComision) / 100
                            TablaGeneral.AddGeneralRow(i, zSQL.FechaMinima, zPLUs(i), zTotalPrecioData, zPorComision, zImporteComision, 0, 0, 0, 0, 0, 0, CInt(zRowCamarero.Codigo), 0, 0, 0, 0, zDescrPLUs(i), zRowCamarero.Nombre, "", "", "", "", "", "", "", "")

                        End If

                    End If

                    ' Reset per PLU/waiter pair so the next combination sums from zero.
                    zTotalPrecioData = 0

                Next
            Next

            Dim zDescripcion As String = ""

            ' Builds the caption to match the header filter chosen earlier; without ConFiltro or
            ' with another TipoSeleccion it stays empty.
            If zFiltradosPorTickets Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    zDescripcion = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    zDescripcion = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    zDescripcion = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If

            ' Passes the caption to the listing as the DescParam parameter.
            AsignarParametro("DescParam", zDescripcion, True)

            ' Binds the table filled by both passes, so it has to be the last step.
            EnlazarListado(TablaGeneral)
        End Sub
    End Class
End Class
