' Builds a delivery-person commission report. It loads the delivery people in the requested code
' range and runs one grouped query of the document lines they sold within the chosen terminals,
' dates and shift. It then turns those sums into commission rows per delivery person and product
' code. Codes are handled in two passes that reuse the same working arrays: first plain products
' with no combined auxiliary, then combined lines, where the base product and the auxiliary code
' each get their own share of the line total. For each code a person sold, the article's
' commission flag and the percentage matching the person's commission type decide whether a row is
' written, and the finished table is bound to the listing at the end.
Imports CapaDatos
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class SalesReports3
    Partial Public Class DeliveryCommissionReport
        Inherits ParameterListing
        ''' <summary>
        ''' Holds the grouped query result, with one row per delivery person, PLU, combined
        ''' auxiliary code, auxiliary type and descriptions plus the summed line totals; both passes
        ''' read it through repeated Select calls.
        ''' </summary>
        Private ComisionPLUTable As New DsInformes.DtComisionPLUDataTable
        ''' <summary>
        ''' Collects the output rows from both passes and is bound to the listing at the end of
        ''' GenerarDatos; this method only adds rows to it and never clears it.
        ''' </summary>
        Private CommissionResultTable2 As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Runs the report in a fixed order: filters, a single query, the plain-PLU pass, the
        ''' combined-line pass, then binding. Each pass depends on the i, plus and descripciones
        ''' values built just before it.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            ' Created once and reused for every code; each Leer call loads the article that the
            ' following reads of Article refer to.
            Dim articulo As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
            Dim repartidores As DsRepartidores.RepartidoresDataTable = New DsRepartidores.RepartidoresDataTable
            Dim filtroRepartidores As String = ""
            Dim repartidorInicial As Integer
            Dim hayVentas As Boolean = False
            Dim i, j, k As Integer
            Dim comision As Decimal = 0
            Dim total As Decimal = 0

            ' The same code range restricts both the delivery people listed and the Repartidor
            ' column of the sales query, so people outside it never appear even if they have
            ' sales.
            repartidorInicial = ParametroInt("RepartidorInicial")
            Dim repartidorFinal As Integer = ParametroInt("RepartidorFinal")

            filtroRepartidores = "Codigo >= " & zSQL.Numero(repartidorInicial) & " AND Codigo <= " & zSQL.Numero(repartidorFinal)
            Ta.FillMasivo(repartidores, "*", "Repartidores", filtroRepartidores, "Codigo", False)

            Dim filtro As String = ""
            ' ParametroSQL returns values already quoted for SQL, hence the comparison with "'T'".
            ' Option T filters on a plain terminal number range. A Turno of 'T' adds no shift
            ' condition, while any other value filters on that shift. If OpcionListar is none of
            ' T, L or G, no branch sets filtro and it stays empty.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    ' Documents of type 4 are excluded in every branch.
                    filtro = "dbo.Documentos_Cabecera.Tipo <> 4 AND dbo.Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") & " AND dbo.Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") & " AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Cabecera.Repartidor >= " & zSQL.Numero(repartidorInicial) & " AND dbo.Documentos_Cabecera.Repartidor <= " & zSQL.Numero(repartidorFinal)
                Else
                    filtro = "dbo.Documentos_Cabecera.Tipo <> 4 AND dbo.Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") & " AND dbo.Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") & " AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Cabecera.Turno = " & ParametroSQL("Turno") & " AND dbo.Documentos_Cabecera.Repartidor >= " & zSQL.Numero(repartidorInicial) & " AND dbo.Documentos_Cabecera.Repartidor <= " & zSQL.Numero(repartidorFinal)
                End If
            End If


            Dim filtroTerminales As String
            ' Option L builds the terminal condition with a local-based helper over the same
            ' terminal range, prefixed with the Documentos_Cabecera table name.
            If ParametroSQL("OpcionListar") = "'L'" Then
                filtroTerminales = ""
                filtroTerminales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "dbo.Documentos_Cabecera.")
                ' An empty group "()" would leave an invalid WHERE clause, so it is replaced by a
                ' condition on terminal 0.
                If filtroTerminales.Trim = "()" Then filtroTerminales = " (Documentos_Cabecera.Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    filtro = "dbo.Documentos_Cabecera.Tipo <> 4 AND" & filtroTerminales & "AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Cabecera.Repartidor >= " & zSQL.Numero(repartidorInicial) & " AND dbo.Documentos_Cabecera.Repartidor <= " & zSQL.Numero(repartidorFinal)
                Else
                    filtro = "dbo.Documentos_Cabecera.Tipo <> 4 AND" & filtroTerminales & "AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Cabecera.Turno = " & ParametroSQL("Turno") & " AND dbo.Documentos_Cabecera.Repartidor >= " & zSQL.Numero(repartidorInicial) & " AND dbo.Documentos_Cabecera.Repartidor <= " & zSQL.Numero(repartidorFinal)
                End If
            End If

            Dim filtroGrupos As String
            ' Option G does the same with terminal groups, using the same empty-group
            ' substitution.
            If ParametroSQL("OpcionListar") = "'G'" Then
                filtroGrupos = ""
                filtroGrupos = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "dbo.Documentos_Cabecera.")
                If filtroGrupos.Trim = "()" Then filtroGrupos = " (Documentos_Cabecera.Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    filtro = "dbo.Documentos_Cabecera.Tipo <> 4 AND" & filtroGrupos & "AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Cabecera.Repartidor >= " & zSQL.Numero(repartidorInicial) & " AND dbo.Documentos_Cabecera.Repartidor <= " & zSQL.Numero(repartidorFinal)
                Else
                    filtro = "dbo.Documentos_Cabecera.Tipo <> 4 AND" & filtroGrupos & "AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & " AND dbo.Documentos_Cabecera.Turno = " & ParametroSQL("Turno") & " AND dbo.Documentos_Cabecera.Repartidor >= " & zSQL.Numero(repartidorInicial) & " AND dbo.Documentos_Cabecera.Repartidor <= " & zSQL.Numero(repartidorFinal)
                End If
            End If

            Dim campos As String = ""
            Dim tablas As String = ""
            Dim grupo As String = ""

            ' Grouping by PLU, combined auxiliary and auxiliary type keeps plain and combined
            ' sales apart. The three SUMs give the full line total for plain lines and the base
            ' and auxiliary shares for combined lines.
            campos = "Documentos_Cabecera.Repartidor, Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Tipo_De_Auxiliar, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar, Articulos.Descripcion AS DescripcionPLU, 	SUM(Documentos_Lineas.Total_Con_Rec_Dto) AS Total_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Base_Comb_Con_Rec_Dto) AS Total_Base_Comb_Con_Rec_Dto, SUM(Documentos_Lineas.Total_Aux_Comb_Con_Rec_Dto) AS Total_Aux_Comb_Con_Rec_Dto"

            ' The LEFT join keeps lines whose PLU has no article row; their DescripcionPLU is then
            ' null, which the first pass handles.
            tablas = "dbo.Documentos_Cabecera INNER JOIN dbo.Documentos_Lineas ON 
                                                    dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND 
                                                    dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero 
                                            LEFT OUTER JOIN dbo.Articulos ON
                                                    dbo.Documentos_Lineas.PLU = dbo.Articulos.Codigo"

            grupo = "Documentos_Cabecera.Repartidor, Documentos_Lineas.PLU, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Tipo_De_Auxiliar, Documentos_Lineas.Descripcion_Base, Documentos_Lineas.Descripcion_Auxiliar, Articulos.Descripcion"

            Ta.FillMasivo(ComisionPLUTable, campos, tablas, filtro, "PLU", False, True, grupo)

            ' -----------  Controlar el numero de ventas por PLU Normales (Sin auxiliares -----------------
            i = -1
            Dim pluActual As Decimal = -1
            Dim plus() As Decimal = Nothing
            Dim descripciones() As String = Nothing

            ' Collects the distinct PLUs of plain lines (PLU_Aux_Combinado <= 0) into i, plus and
            ' descripciones. Each PLU is compared only with the last one kept, so repeats collapse
            ' only when rows for the same PLU are adjacent, and pluActual does not move on
            ' combined rows. After the loop i is the last index, or -1 when there are no plain
            ' lines, which makes the following For loops run zero times.
            For Each l As DsInformes.DtComisionPLURow In ComisionPLUTable
                If l.PLU <> pluActual Then
                    If l.PLU_Aux_Combinado <= 0 Then
                        pluActual = l.PLU
                        i += 1
                        ' The first entry allocates the arrays, and each later entry grows them by
                        ' one while keeping earlier values.
                        If i = 0 Then
                            ReDim plus(0)
                            ReDim descripciones(0)
                        Else
                            ReDim Preserve plus(i)
                            ReDim Preserve descripciones(i)
                        End If
                        plus(i) = pluActual
                        If Not l.IsDescripcionPLUNull() Then
                            descripciones(i) = l.DescripcionPLU
                        Else
                            ' PLUs without an article description get a translated placeholder
                            ' between asterisks.
                            descripciones(i) = "**" & Traduc(13192) & "**"
                        End If
                    End If
                End If
            Next
            '-------------------------------------------------------------------------------------------
            total = 0
            comision = 0
            Dim repartidor As DsRepartidores.RepartidoresRow
            ' For each delivery person in code order and each plain PLU, sums that person's
            ' Total_Con_Rec_Dto over the matching rows. total is reset after each PLU, so sums
            ' never carry over.
            For Each repartidor In repartidores.Select("", "Codigo")
                For j = 0 To i
                    hayVentas = False
                    For Each l As DsInformes.DtComisionPLURow In ComisionPLUTable.Select("PLU = " & plus(j) & " AND PLU_Aux_Combinado <= 0 AND Repartidor = " & repartidor.Codigo)
                        total = total + l.Total_Con_Rec_Dto
                        hayVentas = True
                    Next
                    ' hayVentas stops PLUs the person never sold from producing rows.
                    If hayVentas = True Then
                        'incluimos la comision
                        Dim porcentaje As Decimal = 0
                        Dim esComisionable As Boolean = False
                        ' If the article cannot be read, esComisionable stays False and no row is
                        ' written. Tipo_Comision 1 to 5 selects Por_Comision1 to 5; any other type
                        ' leaves the percentage at 0, which also suppresses the row.
                        If articulo.Leer(plus(j)) = True Then
                            esComisionable = articulo.Article.Es_Comisionable
                            If repartidor.Tipo_Comision = 1 Then porcentaje = articulo.Article.Por_Comision1
                            If repartidor.Tipo_Comision = 2 Then porcentaje = articulo.Article.Por_Comision2
                            If repartidor.Tipo_Comision = 3 Then porcentaje = articulo.Article.Por_Comision3
                            If repartidor.Tipo_Comision = 4 Then porcentaje = articulo.Article.Por_Comision4
                            If repartidor.Tipo_Comision = 5 Then porcentaje = articulo.Article.Por_Comision5
                        End If
                        If esComisionable = True And porcentaje > 0 Then
                            ' Example: a total of 250 at 4 percent gives 250 * 4 / 100 = 10.
                            comision = (total * porcentaje) / 100
                            ' The row stores the PLU index j, the minimum date from zSQL, the
                            ' code, total, percentage, commission, delivery person code,
                            ' description and name; the remaining columns are zeroed or blank.
                            CommissionResultTable2.AddGeneralRow(j, zSQL.FechaMinima, plus(j), total, porcentaje, comision, 0, 0, 0, 0, 0, 0, Convert.ToInt32(repartidor.Codigo), 0, 0, 0, 0, descripciones(j), repartidor.Nombre, "", "", "", "", "", "", "", "")
                        End If
                    End If
                    total = 0
                    comision = 0
                Next
            Next
            '------- Controlar el numero de ventas por PLU Auxililares Predeterminados -----------------------
            i = -1
            pluActual = -1
            plus = Nothing
            descripciones = Nothing
            For Each l As DsInformes.DtComisionPLURow In ComisionPLUTable
                If l.PLU <> pluActual Then
                    If l.PLU_Aux_Combinado > 0 Then
                        If l.Tipo_De_Auxiliar > 0 Then
                            pluActual = l.PLU
                            i += 1
                            If i = 0 Then
                                ReDim plus(0)
                                ReDim descripciones(0)
                            Else
                                ReDim Preserve plus(i)
                                ReDim Preserve descripciones(i)
                            End If
                            plus(i) = pluActual
                            ' Types 1 and 2 append different translated suffixes; any other
                            ' positive type leaves the description as Nothing.
                            If l.Tipo_De_Auxiliar = 1 Then
                                descripciones(i) = l.Descripcion_Base & " " & Traduc(6176)
                            End If
                            If l.Tipo_De_Auxiliar = 2 Then
                                descripciones(i) = l.Descripcion_Base & " " & Traduc(6177)
                            End If
                        End If
                    End If
                End If
            Next
            '------ Controlar el numero de ventas por PLU Auxiliar por Teclas -----
            Dim encontrado As Boolean = False
            ' Adds each combined auxiliary code not already in the list. The check covers both the
            ' base PLUs and the auxiliary codes added so far, so a code that is both appears once
            ' and keeps its first description.
            For Each l As DsInformes.DtComisionPLURow In ComisionPLUTable
                If l.PLU_Aux_Combinado > 0 Then
                    If l.Tipo_De_Auxiliar > 0 Then
                        ' While the list is still empty this check runs zero times and encontrado
                        ' keeps its initial False, so the first auxiliary code is added.
                        For k = 0 To i
                            encontrado = False
                            If plus(k) = l.PLU_Aux_Combinado Then
                                encontrado = True
                                Exit For
                            End If
                        Next
                        If encontrado = False Then
                            pluActual = l.PLU_Aux_Combinado
                            i += 1
                            If i = 0 Then
                                ReDim plus(0)
                                ReDim descripciones(0)
                            Else
                                ReDim Preserve plus(i)
                                ReDim Preserve descripciones(i)
                            End If
                            plus(i) = pluActual
                            If l.Tipo_De_Auxiliar = 1 Then
                                ' Auxiliary entries take Descripcion_Auxiliar instead of
                                ' Descripcion_Base, with the same type suffixes.
                                descripciones(i) = l.Descripcion_Auxiliar & " " & Traduc(6176)
                            End If
                            If l.Tipo_De_Auxiliar = 2 Then
                                descripciones(i) = l.Descripcion_Auxiliar & " " & Traduc(6177)
                            End If
                        End If
                    End If
                End If
            Next
            '-----------------
            total = 0
            ' For each delivery person and listed code, gathers the combined rows where the code
            ' is either the base PLU or the auxiliary. Tipo_De_Auxiliar is not checked here, so
            ' any combined row matching a listed code counts.
            For Each repartidor In repartidores.Select("", "Codigo")
                For j = 0 To i
                    hayVentas = False
                    For Each l As DsInformes.DtComisionPLURow In ComisionPLUTable.Select("(PLU = " & plus(j) & " OR PLU_Aux_Combinado = " & plus(j) & ") AND (PLU_Aux_Combinado > 0) AND Repartidor = " & repartidor.Codigo)
                        ' A combined line gives its base share to the base PLU and its auxiliary
                        ' share to the auxiliary code. Example: PLU 100 with auxiliary 200, base
                        ' share 6 and auxiliary share 2, adds 6 to code 100 and 2 to code 200. A
                        ' row whose PLU equals its auxiliary counts only the base share.
                        If l.PLU = plus(j) Then
                            total = total + l.Total_Base_Comb_Con_Rec_Dto
                        Else
                            total = total + l.Total_Aux_Comb_Con_Rec_Dto
                        End If
                        hayVentas = True
                    Next
                    If hayVentas = True Then
                        'incluimos la comision
                        Dim porcentaje As Decimal = 0
                        Dim esComisionable As Boolean = False
                        ' Whether a row is written is decided exactly as in the first pass, from
                        ' the article read for the code.
                        If articulo.Leer(plus(j)) = True Then
                            esComisionable = articulo.Article.Es_Comisionable
                            If repartidor.Tipo_Comision = 1 Then porcentaje = articulo.Article.Por_Comision1
                            If repartidor.Tipo_Comision = 2 Then porcentaje = articulo.Article.Por_Comision2
                            If repartidor.Tipo_Comision = 3 Then porcentaje = articulo.Article.Por_Comision3
                            If repartidor.Tipo_Comision = 4 Then porcentaje = articulo.Article.Por_Comision4
                            If repartidor.Tipo_Comision = 5 Then porcentaje = articulo.Article.Por_Comision5
                        End If
                        If esComisionable = True And porcentaje > 0 Then
                            comision = (total * porcentaje) / 100
                            ' j restarts at 0 in this pass, so the index column repeats values
                            ' already written by the first pass.
                            CommissionResultTable2.AddGeneralRow(j, zSQL.FechaMinima, plus(j), total, porcentaje, comision, 0, 0, 0, 0, 0, 0, Convert.ToInt32(repartidor.Codigo), 0, 0, 0, 0, descripciones(j), repartidor.Nombre, "", "", "", "", "", "", "", "")
                        End If
                    End If
                    ' Only total is reset here; comision is recalculated before each use.
                    total = 0
                Next
            Next

            AsignarParametro("DescParam", "", True)

            ' Binds the rows accumulated by both passes as the report's data.
            EnlazarListado(CommissionResultTable2)

        End Sub
    End Class
End Class
