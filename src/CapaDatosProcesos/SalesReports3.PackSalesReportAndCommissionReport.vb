' Builds the data for two sales statistics reports: units sold per menu pack with a separate pack
' total, and commission earned per delivery person, terminal and day. Each GenerarDatos override
' builds a SQL WHERE clause from the listing parameters (terminal range, local or terminal group,
' date range, shift) and fills a typed DataTable through Ta.FillMasivo. It then reworks the rows
' in memory and passes the result to EnlazarListado. The pack report also runs one scalar query
' and binds its result as the TOTAL sublisting. The commission report picks, for each row, which
' of five commission columns applies. The output tables are instance fields created with the
' object, and GenerarDatos adds rows to them before binding.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports3

#Region "Estadísticas"

#Region "Menús"

    ''' <summary>Listado de Ventas por Menú</summary>
    Partial Public Class PackSalesReport
        Inherits ParameterListing
        ''' <summary>
        ''' Detail rows of the report, one per distinct PLU; bound as the main listing.
        ''' </summary>
        Private ClsListado As New DsInformes.DeparPlusDataTable
        ''' <summary>
        ''' Holds the single TOTAL PACKS row; bound as the TOTAL sublisting.
        ''' </summary>
        Private ClsTotalListado As New DsInformes.DeparPlusDataTable

        ''' <summary>
        ''' Runs two queries over the same filters: a grouped one for units per pack PLU and a
        ''' scalar SUM for the pack total. It then describes the active filter in DescParam.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim Dt As New DsInformes.DtMenusDataTable
            Dim Row As DsInformes.DtMenusRow
            Dim Plus() As Decimal = Nothing
            Dim Nombre() As String = Nothing
            Dim NumPlus As Integer

            ' ConFiltro turns on the extra Salon/Servicio_Domicilio conditions. These refer to
            ' Documentos_Cabecera, so they also switch the FROM clause to the joined form below.
            Dim bFiltro As Boolean = CBool(ParametroSQL("ConFiltro"))

            Dim Where As String = ""
            Dim Campos As String
            Dim Tablas As String
            Dim GroupBy As String

            ' OpcionListar picks how terminals are selected: 'T' by a plain numeric range, 'L' and
            ' 'G' by a block that a helper builds from the range. ParametroSQL returns values
            ' already quoted for SQL, which is why the comparisons are against "'T'". A Turno of
            ' 'T' adds no shift condition. Tipo 4 documents are excluded in every branch.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Packs.Tipo <> 4" & _
                            " AND Documentos_Packs.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Packs.Terminal <= " & ParametroSQL("TerminalFinal") & _
                            " AND Documentos_Packs.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Packs.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Packs.Tipo <> 4" & _
                            " AND Documentos_Packs.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Packs.Terminal <= " & ParametroSQL("TerminalFinal") & _
                            " AND Documentos_Packs.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Packs.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND Documentos_Packs.Turno = " & ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'L'" Then

                ' The helper returns a parenthesised condition for the terminals of the locals in
                ' the range. The concatenation below needs the block to carry its own leading and
                ' trailing spaces, as the fallback does.
                Dim bloq1 As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Packs.")
                ' An empty block "()" would make the SQL invalid, so it is replaced by a condition
                ' on terminal 0.
                If bloq1.Trim = "()" Then bloq1 = " (Documentos_Packs.Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Packs.Tipo <> 4 AND" +
                                bloq1 +
                                "AND Documentos_Packs.Fecha >= " + ParametroSQL("FechaInicial") +
                                " AND Documentos_Packs.Fecha <= " + ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Packs.Tipo <> 4 AND" +
                                bloq1 +
                                "AND Documentos_Packs.Fecha >= " + ParametroSQL("FechaInicial") +
                                " AND Documentos_Packs.Fecha <= " + ParametroSQL("FechaFinal") +
                                " AND Documentos_Packs.Turno = " + ParametroSQL("Turno")
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then

                ' Same pattern as the 'L' branch, but the block comes from the terminal-group
                ' helper.
                Dim bloq2 As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Packs.")
                If bloq2.Trim = "()" Then bloq2 = " (Documentos_Packs.Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    Where = "Documentos_Packs.Tipo <> 4" & _
                            " AND" & bloq2 & _
                            "AND Documentos_Packs.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Packs.Fecha <= " & ParametroSQL("FechaFinal")
                Else
                    Where = "Documentos_Packs.Tipo <> 4" & _
                            " AND" & bloq2 & _
                            "AND Documentos_Packs.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Packs.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND Documentos_Packs.Turno = " & ParametroSQL("Turno")
                End If
            End If

            ' TipoSeleccion 1 keeps salon 0 without home delivery, 2 a salon range without home
            ' delivery, and 3 salon 0 with home delivery. Any other value adds no condition.
            If bFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & _
                                    " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ")" & _
                                    " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            Campos = ""
            Tablas = ""
            'miramos los menus que se han vendido en el rango 
            Campos = "Documentos_Packs.PLU, Documentos_Packs.Descripcion, SUM(Documentos_Packs.Unidades) AS Unidades"

            ' Without the filter only Documentos_Packs is needed. With it, each pack is joined to
            ' its document line by Serie, Numero and Linea_Documentos, and that line to its
            ' header, so the Cabecera conditions can be evaluated.
            If bFiltro Then
                Tablas = "dbo.Documentos_Packs INNER JOIN dbo.Documentos_Lineas ON " + vbCrLf +
                         "                                                dbo.Documentos_Packs.Serie = dbo.Documentos_Lineas.Serie AND " + vbCrLf +
                         "                                                dbo.Documentos_Packs.Numero = dbo.Documentos_Lineas.Numero AND " + vbCrLf +
                         "                                                dbo.Documentos_Packs.Linea_Documentos = dbo.Documentos_Lineas.Linea " + vbCrLf +
                         "                                              INNER JOIN dbo.Documentos_Cabecera ON " + vbCrLf +
                         "                                                dbo.Documentos_Lineas.Serie= dbo.Documentos_Cabecera.Serie AND " + vbCrLf +
                         "                                                dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
            Else
                Tablas = "Documentos_Packs"
            End If
            ' Grouping by PLU and Descripcion means one PLU can yield several rows if its
            ' description differs between documents; the loops below merge them.
            GroupBy = "Documentos_Packs.PLU, Documentos_Packs.Descripcion"
            ' Fills Dt ordered by PLU. The distinct-PLU loop depends on that order, because it
            ' only detects a new PLU when the value changes from the previous row.
            Ta.FillMasivo(Dt, Campos, Tablas, Where, "PLU", False, True, GroupBy)

            ' NumPlus is the last used index and stays -1 while no PLU has been seen. DescPlus
            ' starts at -1 so the first row always opens an entry unless its PLU is -1.
            NumPlus = -1
            Dim DescPlus As Decimal = -1
            For Each Row In Dt
                If Row.PLU <> DescPlus Then
                    DescPlus = Row.PLU
                    NumPlus = NumPlus + 1
                    If NumPlus = 0 Then
                        ' The arrays start as Nothing, so the first entry needs a plain ReDim;
                        ' later ones grow by one with ReDim Preserve.
                        ReDim Plus(0)
                        ReDim Nombre(0)
                    Else
                        ReDim Preserve Plus(NumPlus), Nombre(NumPlus)
                    End If

                    Plus(NumPlus) = DescPlus
                    ' The description kept for a PLU is the one on its first row.
                    Nombre(NumPlus) = Row.Descripcion
                End If
            Next

            Dim UnidadesPLU As Decimal
            ' With no rows NumPlus stays -1, the loop does not run and the unallocated arrays are
            ' never indexed. Example: rows (PLU 10, "A", 3), (10, "B", 2), (12, "C", 5) give Plus
            ' = {10, 12} and Nombre = {"A", "C"}. That yields two report rows: index 0 with 5
            ' units for PLU 10 "A", and index 1 with 5 units for PLU 12 "C".
            For Plu1 As Integer = 0 To NumPlus
                For Each Row In Dt.Select("PLU = " & Plus(Plu1))
                    UnidadesPLU = UnidadesPLU + Row.Unidades
                Next Row
                ' The loop index becomes the first column, so report rows are numbered from 0 in
                ' PLU order. The date column gets zSQL.FechaMinima() and the other numeric columns
                ' get 0.
                ClsListado.AddDeparPlusRow(CDec(Plu1), zSQL.FechaMinima(), UnidadesPLU, 0, Plus(Plu1), 0, 0, 0, Nombre(Plu1), "", "", 0)
                ' Reset for the next PLU. The accumulator is declared outside the loop, so without
                ' this line units would carry over from one PLU to the next.
                UnidadesPLU = 0
            Next Plu1

            Dim TaEscalar As New zTableAdapter
            Dim SQL As String
            Dim VQ As Object
            Dim NumPacks As Decimal

            ' The second query applies the same terminal, date and shift filters to
            ' Documentos_Lineas, restricted to lines with Tipo_Desglose = 7, and sums their units
            ' into one value. Here Campos holds the SELECT and Where holds its own WHERE keyword,
            ' because the statement runs as raw SQL rather than through FillMasivo.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Campos = "SELECT SUM(Documentos_Lineas.Unidades) "
                    Where = "WHERE Documentos_Lineas.Tipo <> 4" & _
                            " AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & _
                            " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND Documentos_Lineas.Tipo_Desglose = 7"
                Else
                    Campos = "SELECT SUM(Documentos_Lineas.Unidades) "
                    Where = "WHERE Documentos_Lineas.Tipo <> 4" & _
                            " AND Documentos_Lineas.Terminal >= " & ParametroSQL("TerminalInicial") & " AND Documentos_Lineas.Terminal <= " & ParametroSQL("TerminalFinal") & _
                            " AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno") & _
                            " AND Documentos_Lineas.Tipo_Desglose = 7"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then

                Dim bloq3 As String = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If bloq3.Trim = "()" Then bloq3 = " (Documentos_Lineas.Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    Campos = "SELECT SUM(Documentos_Lineas.Unidades) "
                    Where = "WHERE Documentos_Lineas.Tipo <> 4 AND" +
                                bloq3 +
                                "AND Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") +
                                " AND Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") +
                                " AND Documentos_Lineas.Tipo_Desglose = 7"
                Else
                    Campos = "SELECT SUM(Documentos_Lineas.Unidades) "
                    Where = "WHERE Documentos_Lineas.Tipo <> 4 AND" +
                                bloq3 +
                                "AND Documentos_Lineas.Fecha >= " + ParametroSQL("FechaInicial") +
                                " AND Documentos_Lineas.Fecha <= " + ParametroSQL("FechaFinal") +
                                " AND Documentos_Lineas.Turno = " + ParametroSQL("Turno") +
                                " AND Documentos_Lineas.Tipo_Desglose = 7"
                End If
            End If

            If ParametroSQL("OpcionListar") = "'G'" Then

                Dim bloq4 As String = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "Documentos_Lineas.")
                If bloq4.Trim = "()" Then bloq4 = " (Documentos_Lineas.Terminal = 0) "

                If ParametroSQL("Turno") = "'T'" Then
                    Campos = "SELECT SUM(Documentos_Lineas.Unidades) "
                    Where = "WHERE Documentos_Lineas.Tipo <> 4" & _
                            " AND" & bloq4 & _
                            "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND Documentos_Lineas.Tipo_Desglose = 7"
                Else
                    Campos = "SELECT SUM(Documentos_Lineas.Unidades) "
                    Where = "WHERE Documentos_Lineas.Tipo <> 4" & _
                            " AND" & bloq4 & _
                            "AND Documentos_Lineas.Fecha >= " & ParametroSQL("FechaInicial") & " AND Documentos_Lineas.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND Documentos_Lineas.Turno = " & ParametroSQL("Turno") & _
                            " AND Documentos_Lineas.Tipo_Desglose = 7"
                End If
            End If

            ' Same selection conditions as above; they again need the Cabecera join chosen below.
            If bFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon >= " & ParametroSQL("FiltroSalonInicial") & _
                                    " AND Documentos_Cabecera.Salon <=" & ParametroSQL("FiltroSalonFinal") & ")" & _
                                    " AND (Documentos_Cabecera.Servicio_Domicilio = 'False')"
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    Where = Where & " AND (Documentos_Cabecera.Salon = 0) AND (Documentos_Cabecera.Servicio_Domicilio = 'True')"
                End If
            End If

            ' Tablas carries the FROM keyword here so that Campos + Tablas + Where form a complete
            ' statement.
            If bFiltro Then
                Tablas = "from dbo.Documentos_Lineas INNER JOIN dbo.Documentos_Cabecera ON " + vbCrLf +
                         "                                                        dbo.Documentos_Lineas.Serie = dbo.Documentos_Cabecera.Serie AND" + vbCrLf +
                         "                                                        dbo.Documentos_Lineas.Numero = dbo.Documentos_Cabecera.Numero "
            Else
                Tablas = "FROM Documentos_Lineas "
            End If

            SQL = Campos + Tablas + Where
            VQ = TaEscalar.EjecutarEscalar(SQL)
            NumPacks = 0
            ' SUM returns NULL when no line matches, which arrives as DBNull; both that and
            ' Nothing give a total of 0.
            If VQ IsNot Nothing AndAlso VQ.GetType IsNot GetType(DBNull) Then
                NumPacks = CDec(VQ)
            Else
                NumPacks = 0
            End If
            ' One row labelled TOTAL PACKS, with the total in the units column.
            ClsTotalListado.AddDeparPlusRow(1, zSQL.FechaMinima(), NumPacks, 0, 0, 0, 0, 0, "TOTAL PACKS", "", "", 0)

            'mostramos filtro
            Dim DescParam As String = ""
            ' A readable description of the active selection, passed to the report as DescParam.
            ' It stays empty when ConFiltro is off or TipoSeleccion is not 1 to 3.
            If bFiltro Then
                If ParametroInt("TipoSeleccion") = 1 Then
                    DescParam = "Filtrado por : BARRA"
                End If
                If ParametroInt("TipoSeleccion") = 2 Then
                    DescParam = "Filtrado por : Salón Inicial " & ParametroSQL("FiltroSalonInicial") & " Salón Final " & ParametroSQL("FiltroSalonFinal")
                End If
                If ParametroInt("TipoSeleccion") = 3 Then
                    DescParam = "Filtrado por : SERVICIO A DOMICILIO"
                End If
            End If
            AsignarParametro("DescParam", DescParam, True)
            ' Binding happens last, after both tables have been filled.
            EnlazarListado(ClsListado)
            EnlazarSublistado("TOTAL", ClsTotalListado)
        End Sub
    End Class

#End Region

#Region "Punto de Repartidor"

    ''' <summary>Listado de Puntos de repartidor</summary>
    Partial Public Class CommissionReport
        Inherits ParameterListing
        ''' <summary>
        ''' Grouped query result: one row per delivery person, terminal, day and commission type,
        ''' with the line total and five candidate commission amounts.
        ''' </summary>
        Private Dt As New DsInformes.DtComisiones1DataTable
        ''' <summary>
        ''' Delivery persons with Tipo_Comision above 0, ordered by Codigo; only these can produce
        ''' report rows.
        ''' </summary>
        Private RepartidoresL As New CapaDatos.DsRepartidores.RepartidoresDataTable
        ''' <summary>
        ''' Output rows, numbered from 1 in the order they are added.
        ''' </summary>
        Private ClsListado As New DsInformes.GeneralDataTable

        ''' <summary>
        ''' Queries grouped commissionable sales and builds sorted lists of the distinct terminals
        ''' and days found. It then walks every delivery person × terminal × day combination and
        ''' emits a row only where data exists.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim Administracion As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

            Dim Row As DsInformes.DtComisiones1Row

            Dim RepartidoresRow As DsRepartidores.RepartidoresRow

            Dim Where As String = ""
            Dim Campos As String
            Dim Tablas As String
            Dim GroupBy As String

            Dim Terminal As Decimal
            Dim NumTerminales As Integer
            Dim Terminales() As Decimal

            Dim NumDias As Integer
            Dim Dias() As Date

            ' These are integers put straight into the WHERE clause, unlike the other values,
            ' which ParametroSQL returns already quoted.
            Dim RepartidorInicial As Integer = ParametroInt("RepartidorInicial")
            Dim RepartidorFinal As Integer = ParametroInt("RepartidorFinal")

            'extraemos los repartidores que tienen tipo de comisión asignado
            Ta.FillMasivo(RepartidoresL, "*", "Repartidores", "Tipo_Comision > 0", "Codigo", False, True, "")

            ' Same terminal/date/shift scheme as the pack report, applied to Documentos_Cabecera.
            ' Every branch also adds the delivery person range and Articulos.Es_Comisionable = 1.
            If ParametroSQL("OpcionListar") = "'T'" Then
                If ParametroSQL("Turno") = "'T'" Then
                    Where = "dbo.Documentos_Cabecera.Tipo <> 4" & _
                            " AND dbo.Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") & " AND dbo.Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") & _
                            " AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND dbo.Documentos_Cabecera.Repartidor >= " & RepartidorInicial & " AND dbo.Documentos_Cabecera.Repartidor <= " & RepartidorFinal & _
                            " AND Articulos.Es_Comisionable = 1"
                Else
                    Where = "dbo.Documentos_Cabecera.Tipo <> 4" & _
                            " AND dbo.Documentos_Cabecera.Terminal >= " & ParametroSQL("TerminalInicial") & " AND dbo.Documentos_Cabecera.Terminal <= " & ParametroSQL("TerminalFinal") & _
                            " AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND dbo.Documentos_Cabecera.Turno = " & ParametroSQL("Turno") & _
                            " AND dbo.Documentos_Cabecera.Repartidor >= " & RepartidorInicial & " AND dbo.Documentos_Cabecera.Repartidor <= " & RepartidorFinal & _
                            " AND Articulos.Es_Comisionable = 1"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'L'" Then
                Dim Bloq As String = ""
                Bloq = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "dbo.Documentos_Cabecera.")
                If Bloq.Trim = "()" Then Bloq = " (Documentos_Cabecera.Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Where = "dbo.Documentos_Cabecera.Tipo <> 4" & _
                            " AND" & Bloq &
                            " AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND dbo.Documentos_Cabecera.Repartidor >= " & RepartidorInicial & " AND dbo.Documentos_Cabecera.Repartidor <= " & RepartidorFinal & _
                            " AND Articulos.Es_Comisionable = 1"
                Else
                    Where = "dbo.Documentos_Cabecera.Tipo <> 4" & _
                            " AND" & Bloq &
                            " AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND dbo.Documentos_Cabecera.Turno = " & ParametroSQL("Turno") & _
                            " AND dbo.Documentos_Cabecera.Repartidor >= " & RepartidorInicial & " AND dbo.Documentos_Cabecera.Repartidor <= " & RepartidorFinal & _
                            " AND Articulos.Es_Comisionable = 1"
                End If
            End If
            If ParametroSQL("OpcionListar") = "'G'" Then
                Dim Bloq As String = ""
                Bloq = GroupFilterBuilder.ObtenerFiltroGrupoTerminales(ParametroDec("TerminalInicial"), ParametroDec("TerminalFinal"), "dbo.Documentos_Cabecera.")
                If Bloq.Trim = "()" Then Bloq = " (Documentos_Cabecera.Terminal = 0) "
                If ParametroSQL("Turno") = "'T'" Then
                    Where = "dbo.Documentos_Cabecera.Tipo <> 4" & _
                            " AND" & Bloq &
                            " AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND dbo.Documentos_Cabecera.Repartidor >= " & RepartidorInicial & " AND dbo.Documentos_Cabecera.Repartidor <= " & RepartidorFinal & _
                            " AND Articulos.Es_Comisionable = 1"
                Else
                    Where = "dbo.Documentos_Cabecera.Tipo <> 4" & _
                            " AND" & Bloq &
                            " AND dbo.Documentos_Cabecera.Fecha >= " & ParametroSQL("FechaInicial") & " AND dbo.Documentos_Cabecera.Fecha <= " & ParametroSQL("FechaFinal") & _
                            " AND dbo.Documentos_Cabecera.Turno = " & ParametroSQL("Turno") & _
                            " AND dbo.Documentos_Cabecera.Repartidor >= " & RepartidorInicial & " AND dbo.Documentos_Cabecera.Repartidor <= " & RepartidorFinal & _
                            " AND Articulos.Es_Comisionable = 1"
                End If
            End If
            Campos = ""
            Tablas = ""
            ' For each group, the five TotComisionN columns apply the article's Por_ComisionN
            ' percentage to every line total. For example, a line total of 200 with Por_Comision2
            ' = 5 adds 10 to TotComision2. Which of the five is used is decided later from
            ' Tipo_Comision.
            Campos = "dbo.Documentos_Cabecera.Repartidor, dbo.Documentos_Lineas.Terminal, " & _
                    "dbo.Documentos_Lineas.Fecha, dbo.Repartidores.Tipo_Comision, " & _
                    "SUM(dbo.Documentos_Lineas.Total_Con_Rec_Dto) as Total_Con_Rec_Dto, " & _
                    "SUM(dbo.Documentos_Lineas.Total_Con_Rec_Dto * dbo.Articulos.Por_Comision1 / 100) AS TotComision1, " & _
                    "SUM(dbo.Documentos_Lineas.Total_Con_Rec_Dto * dbo.Articulos.Por_Comision2 / 100) AS TotComision2, " & _
                    "SUM(dbo.Documentos_Lineas.Total_Con_Rec_Dto * dbo.Articulos.Por_Comision3 / 100) AS TotComision3, " & _
                    "SUM(dbo.Documentos_Lineas.Total_Con_Rec_Dto * dbo.Articulos.Por_Comision4 / 100) AS TotComision4, " & _
                    "SUM(dbo.Documentos_Lineas.Total_Con_Rec_Dto * dbo.Articulos.Por_Comision5 / 100) AS TotComision5"
            ' Lines are joined to their headers, then to articles by PLU and to delivery persons
            ' by code. Articulos is on the outer side, but the Es_Comisionable = 1 condition in
            ' WHERE still drops lines with no matching article, since a NULL value fails the
            ' comparison.
            Tablas = "dbo.Articulos RIGHT OUTER JOIN dbo.Documentos_Cabecera " + vbCrLf +
                     "                                   INNER JOIN dbo.Documentos_Lineas ON " + vbCrLf +
                     "                                        dbo.Documentos_Cabecera.Serie = dbo.Documentos_Lineas.Serie AND " + vbCrLf +
                     "                                        dbo.Documentos_Cabecera.Numero = dbo.Documentos_Lineas.Numero ON " + vbCrLf +
                     "                                        dbo.Articulos.Codigo = dbo.Documentos_Lineas.PLU " + vbCrLf +
                     "                                    LEFT OUTER JOIN dbo.Repartidores ON " + vbCrLf +
                     "                                    dbo.Documentos_Cabecera.Repartidor = dbo.Repartidores.Codigo"
            ' Tipo_Comision is in GROUP BY because it is selected without an aggregate. It comes
            ' from the joined delivery person, so it does not split that person's groups further.
            GroupBy = "dbo.Documentos_Cabecera.Repartidor, dbo.Documentos_Lineas.Terminal, dbo.Documentos_Lineas.Fecha, dbo.Repartidores.Tipo_Comision"
            Ta.FillMasivo(Dt, Campos, Tablas, Where, "Repartidor", False, True, GroupBy)

            'montamos el array de terminales
            NumTerminales = -1
            ' Selecting with a sort on Terminal returns rows in ascending terminal order, so
            ' comparing each row to the previous value collects each terminal once. Starting at -1
            ' makes the first row count unless its terminal is -1.
            Terminal = -1
            For Each Row In Dt.Select("", "Terminal")
                If Row.Terminal <> Terminal Then
                    Terminal = Row.Terminal
                    NumTerminales = NumTerminales + 1
                    If NumTerminales = 0 Then
                        ReDim Terminales(0)
                    Else
                        ReDim Preserve Terminales(NumTerminales)
                    End If

                    Terminales(NumTerminales) = Terminal
                End If
            Next Row

            'montamos el array de dias
            NumDias = -1
            Dim Fecha As Date
            For Each Row In Dt.Select("", "Fecha")
                ' Fecha starts as the default Date value, so the first row opens an entry unless
                ' its date equals that default; the rows come sorted by date.
                If Row.Fecha <> Fecha Then
                    Fecha = Row.Fecha
                    NumDias = NumDias + 1
                    If NumDias = 0 Then
                        ReDim Dias(0)
                    Else
                        ReDim Preserve Dias(NumDias)
                    End If

                    Dias(NumDias) = Fecha
                End If
            Next Row

            Dim Camp As Integer = 0
            Dim Total_ConRecDtoFiltrado As Decimal = 0
            Dim TotalComisionFiltrado As Decimal = 0
            Dim TerminalFila As Decimal = 0
            ' FechaAnt, TerminalFila and Repartidor keep the values of the last matching row, for
            ' building the output row.
            Dim FechaAnt As Date = CDate("01/01/1500")
            Dim Repartidor As Decimal = 0

            'Obtenemos los datos de cada repartidor y día para los punto que corresponden
            'a comisiones
            For Each RepartidoresRow In RepartidoresL
                ' With an empty result, NumTerminales and NumDias stay -1 and these loops are
                ' skipped, so the unallocated arrays are never read.
                For t As Integer = 0 To NumTerminales
                    For i As Integer = 0 To NumDias
                        ' Totals and Repartidor are reset for each combination. Repartidor also
                        ' serves as the "found a row" flag tested below.
                        Total_ConRecDtoFiltrado = 0
                        TotalComisionFiltrado = 0
                        Repartidor = 0
                        ' The filter repeats the grouping key minus Tipo_Comision, so every
                        ' matched row belongs to this person, terminal and day. Summing keeps the
                        ' totals correct if more than one matches. zSQL.FechaMem turns the day
                        ' into the literal used in the filter expression.
                        For Each Row In Dt.Select("Repartidor = " & RepartidoresRow.Codigo & " AND Terminal = " & Terminales(t) & " AND Fecha = " & zSQL.FechaMem(Dias(i)), "")
                            ' Tipo_Comision selects which of the five amounts applies, e.g. type 2
                            ' with TotComision2 = 10 adds 10. A type outside 1 to 5 adds no
                            ' commission, but the sale total is still added below.
                            If Row.Tipo_Comision = 1 Then TotalComisionFiltrado = TotalComisionFiltrado + Row.TotComision1
                            If Row.Tipo_Comision = 2 Then TotalComisionFiltrado = TotalComisionFiltrado + Row.TotComision2
                            If Row.Tipo_Comision = 3 Then TotalComisionFiltrado = TotalComisionFiltrado + Row.TotComision3
                            If Row.Tipo_Comision = 4 Then TotalComisionFiltrado = TotalComisionFiltrado + Row.TotComision4
                            If Row.Tipo_Comision = 5 Then TotalComisionFiltrado = TotalComisionFiltrado + Row.TotComision5

                            Total_ConRecDtoFiltrado = Total_ConRecDtoFiltrado + Row.Total_Con_Rec_Dto

                            FechaAnt = Row.Fecha
                            TerminalFila = Row.Terminal
                            Repartidor = Row.Repartidor
                        Next Row
                        ' Only combinations with at least one matching row and a positive code
                        ' produce output, so FechaAnt and TerminalFila here always come from this
                        ' iteration.
                        If Repartidor > 0 Then
                            Camp = Camp + 1
                            ' Columns used: running number, day, terminal, delivery person, sales
                            ' total and commission, plus the name from the Repartidores row. The
                            ' other columns are filled with zeros and empty strings.
                            ClsListado.AddGeneralRow(Camp, FechaAnt, TerminalFila, Repartidor, Total_ConRecDtoFiltrado, TotalComisionFiltrado, _
                                               0, 0, _
                                               0, 0, 0, 0, _
                                               0, 0, 0, 0, 0, _
                                               RepartidoresRow.Nombre, "", "", "", "", "", "", "", _
                                               "", "")
                        End If
                    Next i
                Next t
            Next RepartidoresRow

            ' No filter description applies to this report, but the parameter is still assigned,
            ' with an empty value.
            AsignarParametro("DescParam", "", True)

            EnlazarListado(ClsListado)

        End Sub

    End Class

#End Region

#End Region

End Class
