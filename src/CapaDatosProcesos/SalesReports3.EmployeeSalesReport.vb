' Builds and prints a report of staff consumption sales lines (Personal = 'True' and Tipo other
' than 4), grouped by employee and product. GenerarDatos turns the report parameters into a SQL
' filter and join, loads grouped sums into DtPersonal, and merges them into TablaGeneral. Each
' TablaGeneral row is keyed by PLU, employee, auxiliary PLU and proportion number. ImprimirListado
' reads TablaGeneral again, sorted by employee, and prints plain-text lines with per-employee
' subtotals and grand totals. TablaGeneral is shared state: printing only shows rows that
' GenerarDatos has already added.
Imports System.Data.SqlClient
Imports CapaUtil.DataBase
Imports CapaUtil
Imports CapaDatosProcesos.Pools
Imports CapaDatos
Imports CapaDatosProcesos.DsInformes
Imports CapaDatosProcesos.DataSetInfGestion
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks.DataSetStocks
Imports CapaDatos_Stocks
Imports CapaUtil.zFormatStr
Imports System.Data.OleDb
Imports System.Data.odbc
Imports Traducs.Traducs


Partial Public Class SalesReports3

    Partial Public Class EmployeeSalesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Receives the grouped query result, one row for each distinct combination of the grouping
        ''' columns built in GenerarDatos.
        ''' </summary>
        Private DtPersonal As New DsInformes.DtPersonalDataTable
        ''' <summary>
        ''' Merged result used by both methods: Numerico1 employee, Numerico2 units, Numerico3 total
        ''' with surcharge/discount, Numerico4 theoretical sale amount, Numerico5 PLU, Numerico6
        ''' auxiliary PLU, Numerico7 proportion, Numerico8 cost, Cadena1 employee name, Cadena2
        ''' description.
        ''' </summary>
        Private TablaGeneral As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Collects staff consumption lines summed per product and employee, merges them by
        ''' employee and product key into TablaGeneral, and binds TablaGeneral to the report.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()
            Dim RowD As DsInformes.GeneralRow()
            Dim RowT As DtPersonalRow

            ' When set, the query joins Documentos_Cabecera so that the hall and home-delivery
            ' conditions below can be applied.
            Dim ConFiltro As Boolean = ParametroSQL("ConFiltro")
            Dim Where As String = ""
            Dim cabecera, lineas, joinD As String

            ' ParametroSQL values come back already quoted for SQL, so option codes are compared
            ' with their quotes. 'T' filters directly on a terminal number range, while 'L' and
            ' 'G' get their terminal condition from helper classes.
            If ParametroSQL("OpcionListar") = "'T'" Then
                ' A shift value of 'T' means every shift, so no Turno condition is added; any
                ' other value restricts the lines to that shift.
                If ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Tipo <> 4 AND " +
                            "Documentos_Lineas.Terminal >= " + ParametroSQL("TerminalInicial") + " AND " +
                            "Documentos_Lineas.Terminal <= " + ParametroSQL("TerminalFinal") + " AND " +
                            "Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                            "Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Tipo <> 4 AND " +
                            "Documentos_Lineas.Terminal >= " + ParametroSQL("TerminalInicial") + " AND " +
                            "Documentos_Lineas.Terminal <= " + ParametroSQL("TerminalFinal") + " AND " +
                            "Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                            "Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND " +
                            "Documentos_Lineas.Turno = " + ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then
                ' Builds a parenthesised condition on Documentos_Lineas columns from the numeric
                ' terminal range.
                Dim strSQLLocals As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")

                ' An empty "()" fragment would make the WHERE clause invalid, so it is replaced by
                ' a condition on terminal 0 instead.
                If strSQLLocals.Trim = "()" Then
                    strSQLLocals = " (Documentos_Lineas.Terminal = 0) "
                End If
                If ParametroSQL("Turno") = "'T'" Then
                    ' "AND" is joined directly to the terminal fragment on both sides, so the
                    ' fragment must carry its own leading and trailing spaces; the fallback value
                    ' above does.
                    Where = "Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Tipo <> 4 AND" + strSQLLocals +
                            "AND Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                            "Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Tipo <> 4 AND" + strSQLLocals +
                            "AND Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                            "Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND " +
                            "Documentos_Lineas.Turno = " + ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim strSQLGrupos As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                'Sino hay terminales, en ParametroDec hay 0 y por tanto no discrimina por ningún terminal.
                If strSQLGrupos.Trim = "()" Then
                    strSQLGrupos = " (Documentos_Lineas.Terminal = 0) "
                End If

                If ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Tipo <> 4 AND" + strSQLGrupos +
                            "AND Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                            "Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Lineas.Personal = 'True' AND Documentos_Lineas.Tipo <> 4 AND" + strSQLGrupos +
                            "AND Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") + " AND " +
                            "Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") + " AND " +
                            "Documentos_Lineas.Turno = " + ParametroSQL("Turno")
                End If
            End If

            ' TipoSeleccion 1 keeps hall 0 without home delivery, 2 keeps a hall range without
            ' home delivery, and 3 keeps hall 0 with home delivery; any other value adds no
            ' condition.
            If ConFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    Where &= " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    Where &= " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") &
                            " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ") AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    Where &= " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            cabecera = ""
            joinD = ""
            ' Price and cost columns are multiplied by Unidades before summing, so these aliases
            ' hold line amounts rather than unit values. For example, 3 units at a cost of 1.50
            ' give a PMC of 4.50.
            cabecera = "Documentos_Lineas.PLU, " +
                         "Documentos_Lineas.PLU_Aux_Combinado, " +
                         "SUM(Documentos_Lineas.Unidades) AS Unidades, " +
                         "SUM(Documentos_Lineas.Total_Real_Linea) AS Total_Con_Rec_Dto, " +
                         "Documentos_Lineas.Empleado, " +
                         "Documentos_Lineas.Num_Proporcion, " +
                         "Documentos_Lineas.Descripcion, " +
                         "Camareros.Nombre, " +
                         "SUM(Documentos_Lineas.Precio_Teorico_Venta*Documentos_Lineas.Unidades) AS Precio_Teorico_Venta, " +
                         "SUM(Documentos_Lineas.PMC*Documentos_Lineas.Unidades) AS PMC, " +
                         "SUM(Documentos_Lineas.PMC_Base_Combinado*Documentos_Lineas.Unidades) AS PMC_Base, " +
                         "SUM(Documentos_Lineas.PMC_Aux_Combinado*Documentos_Lineas.Unidades) AS PMC_Aux"

            ' The inner join to the header on Serie and Numero is needed only for the hall and
            ' delivery conditions. In both variants Camareros is left-joined, so lines whose
            ' employee has no Camareros row are kept with a null Nombre.
            If ConFiltro Then
                joinD = "dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON " & vbCrLf &
                        "                                                    dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND " & vbCrLf &
                        "                                                    dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero " & vbCrLf &
                        "                                               LEFT OUTER JOIN dbo.Camareros ON " & vbCrLf &
                        "                                                    dbo.Documentos_Lineas.Empleado = dbo.Camareros.Codigo"
            Else
                joinD = "Documentos_Lineas " +
                         "LEFT OUTER JOIN Camareros ON " +
                         "Documentos_Lineas.Empleado = Camareros.Codigo"
            End If

            ' Every non-aggregated column of the select list is repeated here, as GROUP BY
            ' requires. Because Descripcion and Nombre are included, one product and employee key
            ' can still produce several rows.
            lineas = "Documentos_Lineas.PLU, " +
                    "Documentos_Lineas.Empleado, " +
                    "Documentos_Lineas.PLU_Aux_Combinado, " +
                    "Documentos_Lineas.Num_Proporcion, " +
                    "Documentos_Lineas.Descripcion, " +
                    "Camareros.Nombre"

            ' Fills DtPersonal from the select list, FROM clause, filter and grouping built above.
            DirectCast(Me, CapaUtil.zClsListado).Ta.FillMasivo(DtPersonal, cabecera, joinD, Where, "Empleado", False, True, lineas)

            Dim PLU_ant, Empl_ant, Num_Prop_Ant, PLU_Aux_Combinado_Ant As Decimal
            Dim NumLin As Integer
            Dim Nom_Emp_Ant As String
            Dim PMC As Decimal
            Dim Desc_PLU_Ant As String
            PLU_ant = 0
            Empl_ant = 0
            NumLin = 0
            Nom_Emp_Ant = ""
            PLU_Aux_Combinado_Ant = 0
            Num_Prop_Ant = 0
            Desc_PLU_Ant = ""
            PMC = 0

            ' Merges rows that share PLU, employee, auxiliary PLU and proportion into one
            ' TablaGeneral row. For example, rows with 2 and 5 units and totals 4.00 and 10.00
            ' become one row with 7 units and 14.00. The name and description of the first row
            ' seen are kept.
            For Each RowT In DtPersonal
                PLU_ant = RowT.PLU
                Empl_ant = RowT.Empleado
                PLU_Aux_Combinado_Ant = RowT.PLU_Aux_Combinado
                Num_Prop_Ant = RowT.Num_Proporcion

                ' The filter is built by concatenating the four Decimal key values. Only the first
                ' match is ever updated.
                RowD = TablaGeneral.Select("Numerico5 = " & PLU_ant & " AND Numerico1 = " & Empl_ant & " AND Numerico6 = " & PLU_Aux_Combinado_Ant & " AND Numerico7 = " & Num_Prop_Ant)
                Dim Unid_Ant, Tot_Ant, Tot_Ant_con_Dto, Precio_Unit_Ant As Decimal
                ' An upper bound of -1 means the Select found nothing, so the else branch adds a
                ' new row.
                If RowD.GetUpperBound(0) >= 0 Then
                    Unid_Ant = RowD(0).Numerico2 + RowT.Unidades
                    Tot_Ant = RowT.Total_Con_Rec_Dto
                    Tot_Ant = RowD(0).Numerico3 + Tot_Ant
                    Precio_Unit_Ant = RowT.Precio_Teorico_Venta
                    Precio_Unit_Ant = RowD(0).Numerico4 + Precio_Unit_Ant
                    RowD(0).Numerico2 = Unid_Ant
                    RowD(0).Numerico3 = Tot_Ant
                    RowD(0).Numerico4 = Precio_Unit_Ant

                    ' For combined products, the cost is the base and auxiliary cost sums added
                    ' together; otherwise the plain PMC sum is used.
                    If RowT.PLU_Aux_Combinado > 0 Then
                        PMC = RowT.PMC_Aux + RowT.PMC_Base
                    Else
                        PMC = RowT.PMC
                    End If

                    RowD(0).Numerico8 = RowD(0).Numerico8 + PMC
                Else
                    ' Sequential line number, counted only for newly added rows and starting at 1.
                    NumLin += 1
                    Precio_Unit_Ant = RowT.Precio_Teorico_Venta
                    Tot_Ant_con_Dto = RowT.Total_Con_Rec_Dto

                    If RowT.PLU_Aux_Combinado > 0 Then
                        PMC = RowT.PMC_Aux + RowT.PMC_Base
                    Else
                        PMC = RowT.PMC
                    End If

                    ' Nombre is null when the Camareros left join found no employee row, and
                    ' Descripcion may also be null, so both fall back to an empty string.
                    If RowT.IsNombreNull() = False Then
                        Nom_Emp_Ant = RowT.Nombre
                    Else
                        Nom_Emp_Ant = ""
                    End If

                    If RowT.IsDescripcionNull() = False Then
                        Desc_PLU_Ant = RowT.Descripcion
                    Else
                        Desc_PLU_Ant = ""
                    End If

                    ' Positional arguments fill the date column with zSQL.FechaMinima(), Numerico1
                    ' through Numerico8 with employee, units, total, theoretical amount, PLU,
                    ' auxiliary PLU, proportion and cost, the unused numerics with 0, and text
                    ' columns after the description with a single space.
                    TablaGeneral.AddGeneralRow(NumLin, zSQL.FechaMinima(), RowT.Empleado, RowT.Unidades, Tot_Ant_con_Dto, Precio_Unit_Ant, PLU_ant,
                               PLU_Aux_Combinado_Ant, Num_Prop_Ant, PMC, 0, 0, 0, 0, 0, 0, 0,
                               Nom_Emp_Ant, Desc_PLU_Ant, " ", " ", " ", " ", " ", " ", " ", " ")
                End If
            Next

            ' The text mirrors the conditions added to Where above. It is passed to the bound
            ' report as DescParam and stays empty when ConFiltro is off.
            Dim DescripFiltro As String
            DescripFiltro = ""

            If ConFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    DescripFiltro = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    DescripFiltro = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    DescripFiltro = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If

            AsignarParametro("DescParam", DescripFiltro, True)
            EnlazarListado(TablaGeneral)

        End Sub


        ''' <summary>
        ''' Writes the report as fixed-width text lines through xImp, using the rows GenerarDatos
        ''' left in TablaGeneral.
        ''' </summary>
        Protected Overrides Sub ImprimirListado(xvar As CapaUtil.zClsListado.VarTrabajo, xparam As PrintSettings, ByVal xImp As CapaUtil.zClsImpresionGeneral)
            Dim RowD As DsInformes.GeneralRow
            Dim d1, d2, d3, d4, d5 As String
            Dim Terminal As Integer = 0
            Dim RepetirNumero As Boolean = False

            If ParametroSQL("HayQueNumerar") Then
                RepetirNumero = True
            End If

            xvar.Ancho = Convert.ToInt32(xparam.Impresora.Ancho_Caracteres)
            ' Detail lines use four numeric columns of 9, 8, 8 and 7 characters plus four
            ' separating spaces, 36 in total. A width of at least 56 leaves a description column
            ' of 20 or more.
            If xvar.Ancho < 56 Then
                xvar.Ancho = 56
            End If

            xvar.Ralla = New String("-"c, xvar.Ancho)

            ' The company block is printed only when a company name is set.
            If CStr(Parametro("ParamNombreEmp")) <> "" Then
                d1 = sString(Parametro("ParamNombreEmp"), xvar.Ancho, TipoAlineado.Centro)
                xImp.EscribirTexto(d1)
                d1 = sString(Parametro("ParamDireccionEmp"), xvar.Ancho, TipoAlineado.Centro)
                xImp.EscribirTexto(d1)
                d1 = sString(Parametro("ParamPoblacionEmp"), xvar.Ancho, TipoAlineado.Centro)
                xImp.EscribirTexto(d1)
                d1 = sString(Parametro("ParamNifEmp"), xvar.Ancho, TipoAlineado.Centro)
                xImp.EscribirTexto(d1)
                xImp.EscribirTexto(" ")
            End If

            xImp.EscribirTexto(DirectCast(Me, CapaUtil.zClsListado).TituloListado)
            xImp.EscribirTexto(Traduc(6511) + " : " & CType(Parametro("FechaInicial"), Date))
            xImp.EscribirTexto(Traduc(5890) + "   : " & CType(Parametro("FechaFinal"), Date))
            xImp.EscribirTexto(Traduc(5891) + Parametro("Turno").ToString)
            ' The 'T' and 'L' checks use the quoted SQL form, while the 'G' check compares the raw
            ' parameter with an unquoted "G".
            If ParametroSQL("OpcionListar") = "'T'" Then
                xImp.EscribirTexto(Traduc(5892) & CStr(Parametro("TerminalInicial")))
                xImp.EscribirTexto(Parametro("DescTermIni"))
                xImp.EscribirTexto(Traduc(5893) & CStr(Parametro("TerminalFinal")))
                xImp.EscribirTexto(Parametro("DescTermFin"))
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                xImp.EscribirTexto(Traduc(5894) & CStr(Parametro("TerminalInicial")))
                xImp.EscribirTexto(Parametro("DescTermIni"))
                xImp.EscribirTexto(Traduc(5895) & CStr(Parametro("TerminalFinal")))
                xImp.EscribirTexto(Parametro("DescTermFin"))
            End If
            If CStr(Parametro("OpcionListar")) = "G" Then
                xImp.EscribirTexto(Traduc(13613) & CStr(Parametro("TerminalInicial")))
                xImp.EscribirTexto(Parametro("DescTermIni"))
                xImp.EscribirTexto(Traduc(13614) & CStr(Parametro("TerminalFinal")))
                xImp.EscribirTexto(Parametro("DescTermFin"))
            End If

            Dim DescripFiltro As String
            DescripFiltro = ""
            ' Recomputes the filter description for printing. It is written only when ConFiltro is
            ' set.
            If ParametroSQL("ConFiltro") Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    DescripFiltro = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    DescripFiltro = "Filtrado por:Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    DescripFiltro = "Filtrado por : SERVICIO A DOMICILIO"
                End If
                xImp.EscribirTexto(DescripFiltro)
            End If
            If MostrarHoraImpresion Then
                xImp.EscribirTexto(Traduc(5896) + DateTime.Now.ToLongTimeString())
            End If
            ' With HayQueNumerar set, prints a number obtained for the initial terminal.
            If RepetirNumero Then
                Terminal = TerminalMaintenanceValidator.ObtenerNumeroListado(Parametro("TerminalInicial"))
                xImp.EscribirTexto(Traduc(5897) & Terminal)
            End If
            ' Description width is whatever the 36 characters of numeric columns leave. For
            ' example, a width of 56 gives 20.
            Dim Long_Desc As Integer = xvar.Ancho - 36
            Dim DESCRIP As String = "DESCRIP."
            DESCRIP = DESCRIP.PadRight(Long_Desc, " "c)
            ' Padding then cutting makes the heading exactly Long_Desc characters, so it lines up
            ' with the description column of the detail lines.
            DESCRIP = DESCRIP.Substring(0, Long_Desc)

            ' For a Decimal, Nothing is 0, so the first row always starts an employee block and no
            ' subtotal is printed before it.
            Dim EmpleadoAnterior As Decimal = Nothing
            ' Grand totals run across the whole report; the _Emp variables are reset at each
            ' change of employee.
            Dim Unid_Tot As Decimal = 0
            Dim TotSD_Tot As Decimal = 0
            Dim TotCD_Tot As Decimal = 0
            Dim PMC_Tot As Decimal = 0
            Dim Unid_Tot_Emp As Decimal = 0
            Dim TotSD_Tot_Emp As Decimal = 0
            Dim TotCD_Tot_Emp As Decimal = 0
            Dim PMC_Tot_Emp As Decimal = 0

            ' An empty filter with a sort on Numerico1 returns every row ordered by employee. This
            ' keeps each employee's rows together, which the break logic depends on.
            For Each RowD In TablaGeneral.Select("", "Numerico1")
                If EmpleadoAnterior = Nothing Or RowD.Numerico1 <> EmpleadoAnterior Then

                    ' Closes the previous employee with its subtotal before the new header. It is
                    ' skipped while EmpleadoAnterior is still 0.
                    If EmpleadoAnterior > 0 Then
                        xImp.EscribirTexto(xvar.Ralla)
                        d1 = sString(Traduc(3777), Long_Desc, TipoAlineado.Izquierda)
                        d2 = sDecimal(Unid_Tot_Emp, TipoDecimales.Basico, 3, True, False, 9, TipoAlineado.Derecha)
                        d3 = sDecimal(TotSD_Tot_Emp, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                        d4 = sDecimal(TotCD_Tot_Emp, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                        d5 = sDecimal(PMC_Tot_Emp, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                        xImp.EscribirTexto(d1 + " " + d2 + " " + d3 + " " + d4 + " " + d5)
                        Unid_Tot_Emp = 0
                        TotSD_Tot_Emp = 0
                        TotCD_Tot_Emp = 0
                        PMC_Tot_Emp = 0
                    End If

                    ' Employee header: the name from Cadena1 on its own line, then the column
                    ' titles between rule lines.
                    xImp.EscribirTexto(xvar.Ralla)
                    d1 = sString(RowD.Cadena1, xvar.Ancho, TipoAlineado.Izquierda)
                    xImp.EscribirTexto(d1)
                    xImp.EscribirTexto(DESCRIP + "     " + Traduc(3529).ToUpper + "  " + Traduc(13895) + " " + Traduc(5207).ToUpper + " " _
                                       + Traduc(3723) + " " + Traduc(5991))
                    xImp.EscribirTexto(xvar.Ralla)

                End If
                EmpleadoAnterior = RowD.Numerico1
                ' Detail line: description, units with 3 decimals, then the total, theoretical
                ' amount and cost with 2 decimals, using the same widths as the subtotal line.
                d1 = sString(RowD.Cadena2, Long_Desc, TipoAlineado.Izquierda)
                d2 = sDecimal(RowD.Numerico2, TipoDecimales.Basico, 3, True, False, 9, TipoAlineado.Derecha)
                d3 = sDecimal(RowD.Numerico3, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                d4 = sDecimal(RowD.Numerico4, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                d5 = sDecimal(RowD.Numerico8, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                xImp.EscribirTexto(d1 + " " + d2 + " " + d3 + " " + d4 + " " + d5)
                ' Each row adds to both the grand totals and the current employee's subtotals.
                Unid_Tot = Unid_Tot + RowD.Numerico2
                TotSD_Tot = TotSD_Tot + RowD.Numerico3
                TotCD_Tot = TotCD_Tot + RowD.Numerico4
                PMC_Tot = PMC_Tot + RowD.Numerico8

                Unid_Tot_Emp = Unid_Tot_Emp + RowD.Numerico2
                TotSD_Tot_Emp = TotSD_Tot_Emp + RowD.Numerico3
                TotCD_Tot_Emp = TotCD_Tot_Emp + RowD.Numerico4
                PMC_Tot_Emp = PMC_Tot_Emp + RowD.Numerico8
            Next

            ' No later employee change triggers a break for the last employee, so its subtotal is
            ' printed after the loop.
            If EmpleadoAnterior > 0 Then
                xImp.EscribirTexto(xvar.Ralla)
                d1 = sString(Traduc(3777), Long_Desc, TipoAlineado.Izquierda)
                d2 = sDecimal(Unid_Tot_Emp, TipoDecimales.Basico, 3, True, False, 9, TipoAlineado.Derecha)
                d3 = sDecimal(TotSD_Tot_Emp, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                d4 = sDecimal(TotCD_Tot_Emp, TipoDecimales.Basico, 2, True, False, 8, TipoAlineado.Derecha)
                d5 = sDecimal(PMC_Tot_Emp, TipoDecimales.Basico, 2, True, False, 7, TipoAlineado.Derecha)
                xImp.EscribirTexto(d1 + " " + d2 + " " + d3 + " " + d4 + " " + d5)
                Unid_Tot_Emp = 0
                TotSD_Tot_Emp = 0
                TotCD_Tot_Emp = 0
                PMC_Tot_Emp = 0
            End If

            ' Grand totals use a 24-character label and an 11-character figure on separate lines
            ' instead of the column layout.
            xImp.EscribirTexto(xvar.Ralla)
            d1 = sString(Traduc(6051), 24, TipoAlineado.Izquierda)
            d2 = sDecimal(Unid_Tot, TipoDecimales.Basico, 3, True, False, 11, TipoAlineado.Derecha)
            xImp.EscribirTexto(d1 + " " + d2)
            d1 = sString(Traduc(6052), 24, TipoAlineado.Izquierda)
            d2 = sDecimal(TotSD_Tot, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
            xImp.EscribirTexto(d1 + " " + d2)
            d1 = sString(Traduc(6053), 24, TipoAlineado.Izquierda)
            d2 = sDecimal(TotCD_Tot, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
            xImp.EscribirTexto(d1 + " " + d2)
            d1 = sString(Traduc(13865), 24, TipoAlineado.Izquierda)
            d2 = sDecimal(PMC_Tot, TipoDecimales.Basico, 2, True, False, 11, TipoAlineado.Derecha)
            xImp.EscribirTexto(d1 + " " + d2)
            xImp.EscribirTexto(xvar.Ralla)
            ' Closing line, centred across the full report width.
            d1 = sString(Traduc(5900), xvar.Ancho, TipoAlineado.Centro)
            xImp.EscribirTexto(d1)

        End Sub

    End Class

End Class
