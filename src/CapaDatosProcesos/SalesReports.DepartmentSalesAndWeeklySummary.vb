' Builds the data for two sales reports that both derive from ParameterListing.
' DepartmentSalesReport3 filters ticket lines and invoiced delivery-note lines by the report
' parameters and groups each source by department and VAT rate. It appends every group with a
' non-zero base to one DeparPlus table, numbered by a running counter that continues from the
' ticket pass into the invoice pass. WeeklySalesSummary reads document headers already grouped per
' terminal, date and salon, and labels each row with its terminal, salon and weekday. It then
' totals those rows per weekday, once for each terminal and salon pair and once overall, and binds
' the detail table and both summaries to the report.
Imports CapaDatos
Imports CapaUtil

Partial Public Class SalesReports


#Region " Resumen Salones "

    ''' <summary>
    ''' Department report that merges tickets and invoices into a single list of department and
    ''' VAT-rate totals.
    ''' </summary>
    Public Class DepartmentSalesReport3
        Inherits ParameterListing

        ''' <summary>
        ''' Runs two passes, tickets first and invoices second, over the same VAT arrays and the
        ''' same Temp table, then binds Temp to the report.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            ' Holds the ticket lines that pass the terminal, date and department range filter.
            Dim Tabla As New DsDocumentos.Documentos_LineasDataTable
            Dim Origen As DsDocumentos.Documentos_LineasRow
            ' Holds the invoiced delivery-note lines, each joined with its article's department
            ' and its series' VAT-included flag.
            Dim TablaLineas As New DsListadosEspeciales.LineasGestionDataTable
            Dim OrigenLineas As DsListadosEspeciales.LineasGestionRow

            ' Result table; both passes append rows to it.
            Dim Temp As New DsInformes.DeparPlusDataTable

            Dim cFiltro As String
            Dim cEstructura As String
            Dim cCampos As String

            'TICKETS
            cFiltro = "Terminal >= " & ParametroSQL("TerminalInicial") _
            & " AND Terminal <= " & ParametroSQL("TerminalFinal") _
            & " AND Fecha >= " & ParametroSQL("FechaInicial") _
            & " AND Fecha <= " & ParametroSQL("FechaFinal") _
            & " AND Departamento >= " & ParametroSQL("DepartamentoInicial") _
            & " AND Departamento <= " & ParametroSQL("DepartamentoFinal")

            ' Ticket lines are loaded with all columns and ordered by PLU; the grouping below
            ' re-sorts them by department.
            Ta.Fill(Tabla, "*", "Documentos_Lineas", cFiltro, "PLU", False, True, "")

            ' cs0 is the index of the last department stored, so -1 means none yet. cr0 starts at
            ' -1 as a "no previous code" marker, which assumes no department uses the code -1.
            Dim cs0 As Integer = -1
            Dim cr0 As Decimal = -1
            Dim Departamentos() As Decimal = Nothing
            Dim NomDepartamentos() As String = Nothing
            ' Sorting by Departamento makes equal codes adjacent, so each code is stored once.
            ' Rows with departments 3, 3, 5 give Departamentos = {3, 5} and cs0 = 1.
            For Each Origen In Tabla.Select("", "Departamento")
                If Origen.Departamento <> cr0 Then
                    cr0 = Origen.Departamento
                    cs0 = cs0 + 1

                    ' The first distinct code creates the arrays; each later code grows them by
                    ' one slot and keeps the earlier entries.
                    If cs0 = 0 Then
                        ReDim Departamentos(0)
                        ReDim NomDepartamentos(0)
                    Else
                        ReDim Preserve Departamentos(cs0)
                        ReDim Preserve NomDepartamentos(cs0)
                    End If
                    Departamentos(cs0) = cr0
                    ' The name is looked up once per department, not once per line.
                    NomDepartamentos(cs0) = DepartmentLookup.ObtenerDescripcion(cr0, True)
                End If
            Next


            ' The three arrays act as a table keyed by VAT rate. A new rate is stored in the slot
            ' whose index is the rate itself, so rates are expected to fall between 0 and 99.
            Dim IVA(99) As Decimal
            Dim Importe_IVA(99) As Decimal
            Dim Base(99) As Decimal

            Dim aux1 As Integer
            Dim aux2 As Integer
            Dim IvaEncontrado As Boolean
            Dim aux3 As Integer
            ' Linea is not reset between the ticket and invoice passes, so report line numbers
            ' keep increasing across both.
            Dim Linea As Integer = 0
            For aux2 = 0 To cs0

                'TICKETS
                For Each Origen In Tabla.Select("Departamento = " & Departamentos(aux2))

                    'Traspasar la info de TICKETS o de LINEAS a un array unificado.
                    IvaEncontrado = False
                    ' Searches for a slot that already holds this rate. Unused slots hold 0, so a
                    ' 0% rate always matches slot 0 and accumulates there.
                    aux1 = 0
                    ' A 21% line first finds no slot holding 21, so it is written to slot 21.
                    ' Later 21% lines match slot 21 here and add their base and tax to it.
                    Do
                        If IVA(aux1) = Origen.IVA Then
                            Base(aux1) += Origen.Base
                            Importe_IVA(aux1) += Origen.Importe_IVA
                            IvaEncontrado = True
                            Exit Do
                        End If
                        aux1 += 1
                    Loop Until aux1 > 99

                    ' No slot held this rate yet, so the line starts its own slot and its amounts
                    ' are assigned rather than added.
                    If IvaEncontrado = False Then
                        IVA(Origen.IVA) = Origen.IVA
                        Importe_IVA(Origen.IVA) = Origen.Importe_IVA
                        Base(Origen.IVA) = Origen.Base
                    End If

                Next

                'Volcar ARRAY UNIFICADO a temp SOLO LO IMPORTADO
                For aux1 = 0 To 99
                    ' Only slots with a non-zero base become report rows. A rate whose bases
                    ' cancel out to zero is dropped even if its tax is not zero.
                    If Base(aux1) <> 0 Then
                        Linea = Linea + 1
                        ' Each row carries the department code and name with the rate, base and
                        ' tax; the date column always receives zSQL.FechaMinima.
                        Temp.AddDeparPlusRow(Linea, zSQL.FechaMinima, Base(aux1), Importe_IVA(aux1), IVA(aux1), Departamentos(aux2), 0, 0, NomDepartamentos(aux2), "", "", 0)
                    End If
                Next

                'Borrar ARRAY UNIFICADO
                For aux3 = 0 To 99
                    ' The arrays are cleared after every department so the next department's rates
                    ' start from zero.
                    Base(aux3) = 0
                    Importe_IVA(aux3) = 0
                    IVA(aux3) = 0
                Next

            Next

            'FACTURAS
            cFiltro = "dbo.AlbaranesVenta_Cabecera.Serie_Factura >= " & ParametroSQL("SerieInicial") _
            & " AND dbo.AlbaranesVenta_Cabecera.Serie_Factura <= " & ParametroSQL("SerieFinal") _
            & " AND dbo.AlbaranesVenta_Cabecera.Fecha_Factura >= " & ParametroSQL("FechaInicial") _
            & " AND dbo.AlbaranesVenta_Cabecera.Fecha_Factura <= " & ParametroSQL("FechaFinal") _
            & " AND dbo.AlbaranesVenta_Cabecera.Facturado = 'True'" _
            & " AND dbo.Articulos.Cod_Depto_Venta >= " & ParametroSQL("DepartamentoInicial") _
            & " AND dbo.Articulos.Cod_Depto_Venta <= " & ParametroSQL("DepartamentoFinal")
            ' Lines join their header on Serie and Num_Albaran, the article supplies the sales
            ' department, and the series supplies Iva_Incluidor_Venta.
            cEstructura = "dbo.AlbaranesVenta_Lineas INNER JOIN dbo.AlbaranesVenta_Cabecera ON dbo.AlbaranesVenta_Lineas.Serie = dbo.AlbaranesVenta_Cabecera.Serie AND dbo.AlbaranesVenta_Lineas.Num_Albaran = dbo.AlbaranesVenta_Cabecera.Num_Albaran INNER JOIN dbo.Articulos ON dbo.AlbaranesVenta_Lineas.Articulo = dbo.Articulos.Codigo INNER JOIN dbo.Series ON dbo.AlbaranesVenta_Cabecera.Serie = dbo.Series.Serie"
            ' Only invoiced headers in the series and date range, and articles in the department
            ' range, reach this field list through the filter above.
            cCampos = "dbo.AlbaranesVenta_Cabecera.Serie_Factura, dbo.AlbaranesVenta_Cabecera.Fecha_Factura, dbo.AlbaranesVenta_Cabecera.Facturado, dbo.AlbaranesVenta_Lineas.Articulo, dbo.AlbaranesVenta_Lineas.Precio, dbo.AlbaranesVenta_Lineas.Total, dbo.AlbaranesVenta_Lineas.Porcen_Iva, dbo.Articulos.Cod_Depto_Venta, dbo.Series.Iva_Incluidor_Venta"

            ' Invoice lines are loaded ordered by article; the grouping below re-sorts them by
            ' department.
            Ta.Fill(TablaLineas, cCampos, cEstructura, cFiltro, "Articulo", False, True, "")

            ' Money helper that splits a total into VAT and surcharge using the sales rounding
            ' mode for totals.
            Dim cls As New CapaUtil.zClsDinero(zDecimales.TipoRedondeo.VentasParaTotal)

            ' The department list is rebuilt from Cod_Depto_Venta, replacing the ticket pass's
            ' list. Resetting cs0 and cr0 gives the same "nothing seen yet" start.
            Departamentos = Nothing
            NomDepartamentos = Nothing
            cs0 = -1
            cr0 = -1
            For Each OrigenLineas In TablaLineas.Select("", "Cod_Depto_Venta")
                If OrigenLineas.Cod_Depto_Venta <> cr0 Then
                    cr0 = OrigenLineas.Cod_Depto_Venta

                    cs0 = cs0 + 1
                    If cs0 = 0 Then
                        ReDim Departamentos(0)
                        ReDim NomDepartamentos(0)
                    Else
                        ReDim Preserve Departamentos(cs0)
                        ReDim Preserve NomDepartamentos(cs0)
                    End If
                    Departamentos(cs0) = cr0
                    NomDepartamentos(cs0) = DepartmentLookup.ObtenerDescripcion(cr0, True)

                End If
            Next

            ' Zeroes the VAT arrays so the invoice pass starts from a clean table whatever the
            ' ticket pass left in it.
            For aux2 = 0 To 99
                Base(aux2) = 0
                Importe_IVA(aux2) = 0
                IVA(aux2) = 0
            Next

            Dim ImporteIVA As Decimal
            Dim ImporteRE As Decimal
            Dim BaseImponible As Decimal

            ' If no invoice lines were loaded, cs0 stays at -1 and this loop adds nothing.
            For aux2 = 0 To cs0
                For Each OrigenLineas In TablaLineas.Select("Cod_Depto_Venta = " & Departamentos(aux2))

                    ' When the series' prices include VAT, the helper extracts the tax from Total
                    ' and the base is what remains. Otherwise Total is already the base and the
                    ' tax comes on top of it.
                    If OrigenLineas.Iva_Incluidor_Venta = True Then
                        cls.Asignar(OrigenLineas.Total, OrigenLineas.Porcen_Iva, True, 0)
                        ' Tax and equivalence surcharge are added into one amount. For example, 15
                        ' of VAT plus 2 of surcharge gives 17.
                        ImporteIVA = cls.ValorIva + cls.ValorRE
                        ' ImporteRE repeats the combined amount and is the value accumulated
                        ' below, so the report's tax column includes the surcharge.
                        ImporteRE = ImporteIVA
                        ' For instance, a 121 total with 21 of tax extracted gives a base of 100.
                        BaseImponible = OrigenLineas.Total - ImporteIVA
                    Else
                        cls.Asignar(OrigenLineas.Total, OrigenLineas.Porcen_Iva, False, 0)
                        ImporteIVA = cls.ValorIva + cls.ValorRE
                        ImporteRE = ImporteIVA
                        BaseImponible = OrigenLineas.Total
                    End If

                    'Traspasar la info de TICKETS o de LINEAS a un array unificado.
                    IvaEncontrado = False
                    aux1 = 0
                    Do
                        ' Same slot search as the ticket pass, keyed on Porcen_Iva.
                        If IVA(aux1) = OrigenLineas.Porcen_Iva Then
                            Base(aux1) += BaseImponible
                            Importe_IVA(aux1) += ImporteRE
                            IvaEncontrado = True
                            Exit Do
                        End If
                        aux1 = aux1 + 1
                    Loop Until aux1 > 99

                    ' A new rate is placed at the slot whose index equals Porcen_Iva, with the
                    ' amounts assigned rather than added.
                    If IvaEncontrado = False Then
                        IVA(OrigenLineas.Porcen_Iva) = OrigenLineas.Porcen_Iva
                        Importe_IVA(OrigenLineas.Porcen_Iva) = ImporteRE
                        Base(OrigenLineas.Porcen_Iva) = BaseImponible
                    End If

                Next

                'Volcar ARRAY UNIFICADO a temp SOLO LO IMPORTADO
                For aux1 = 0 To 99
                    If Base(aux1) <> 0 Then
                        Linea = Linea + 1
                        ' Invoice rows go after all ticket rows in Temp, so a department that had
                        ' both tickets and invoices appears in two separate groups.
                        Temp.AddDeparPlusRow(Linea, zSQL.FechaMinima, Base(aux1), Importe_IVA(aux1), IVA(aux1), Departamentos(aux2), 0, 0, NomDepartamentos(aux2), "", "", 0)
                    End If
                Next
                'Borrar ARRAY UNIFICADO
                For aux3 = 0 To 99
                    ' The arrays are cleared after each department, as in the ticket pass.
                    Base(aux3) = 0
                    Importe_IVA(aux3) = 0
                    IVA(aux3) = 0
                Next
            Next

            ' Passes the listing title to the report before binding the rows.
            AsignarParametro("xTitulo", TituloListado, True)
            EnlazarListado(Temp)

        End Sub
    End Class




    ''' <summary>
    ''' Weekly summary of ticket totals, diner counts and ticket counts by day of week.
    ''' </summary>
    Public Class WeeklySalesSummary
        Inherits ParameterListing

        ''' <summary>
        ''' Loads grouped header totals and fills in their descriptions while accumulating overall
        ''' weekday sums. It then builds one summary per terminal and salon pair and one global
        ''' summary, and binds all three tables.
        ''' </summary>
        Protected Overrides Sub GenerarDatos()

            Dim TablaGeneral As New DsInformes.GeneralDataTable

            Dim Tabla As New DsListadosEspeciales.DtEspecial117DataTable
            Dim Origen As DsListadosEspeciales.DtEspecial117Row

            Dim TablaResumen As New DsListadosEspeciales.DtEspecial40DataTable
            Dim TablaResumenSalon As New DsListadosEspeciales.DtEspecial40DataTable


            Dim cEstructura As String = ""
            Dim cFiltro As String
            Dim cCampos As String
            Dim cGroup As String

            ' Limits documents to the terminal, date and shift ranges taken from the parameters.
            cFiltro = "Terminal >= " & ParametroSQL("TerminalInicial") _
                    & " AND Terminal <= " & ParametroSQL("TerminalFinal") _
                    & " AND Fecha >= " & ParametroSQL("FechaInicial") _
                    & " AND Fecha <= " & ParametroSQL("FechaFinal") _
                    & " AND Turno >= " & ParametroSQL("TurnoInicial") _
                    & " AND Turno <= " & ParametroSQL("TurnoFinal")

            cEstructura = ""

            ' Each loaded row is one terminal, date and salon, carrying the summed document total,
            ' the ticket count and the summed diners.
            cCampos = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Salon, SUM(Documentos_Cabecera.Total_Documento) AS Total_Documento, COUNT(*) as NumTic, SUM(Documentos_Cabecera.Comensales) AS Total_Comensales"

            cEstructura = "Documentos_Cabecera"
            cGroup = "Documentos_Cabecera.Terminal, Documentos_Cabecera.Fecha, Documentos_Cabecera.Salon"

            ' FillMasivo applies the GROUP BY clause in cGroup, which matches the non-aggregated
            ' fields in cCampos.
            Ta.FillMasivo(Tabla, cCampos, cEstructura, cFiltro, "Fecha", False, True, cGroup)

            ' Terminal table used to look up each row's Descripcion by Codigo.
            Dim TblALMACEN As DataTable = TerminalMaintenanceValidator.TablaTerminales()

            Dim RwALMACEN As DataRow

            Dim tblSalon As New DataTable
            tblSalon = SalonLookup.TablaSalones()
            Dim RwSalon As DataRow


            ' Arrays are indexed by DayOfWeek, where Sunday is 0 and Saturday is 6. Slot 7 is
            ' never filled and is only cleared.
            Dim TotalSemana(7) As Decimal
            Dim NumComensalesSemana(7) As Decimal
            Dim NumTicketsSemana(7) As Decimal
            Dim DesSumaSemana(7) As String
            Dim TotSumaSemana(7) As Decimal
            Dim TicSumaSemana(7) As Decimal
            Dim ComSumaSemana(7) As Decimal
            Dim DesSumaSemana3(7) As String

            ' Labels for the global summary, indexed the same way, so Sunday sits in slot 0.
            DesSumaSemana(1) = "TOTAL Lunes"
            DesSumaSemana(2) = "TOTAL Martes"
            DesSumaSemana(3) = "TOTAL Miércoles"
            DesSumaSemana(4) = "TOTAL Jueves"
            DesSumaSemana(5) = "TOTAL Viernes"
            DesSumaSemana(6) = "TOTAL Sábado"
            DesSumaSemana(0) = "TOTAL Domingo"

            ' Labels for the per-salon summary, with the same indexing as DesSumaSemana.
            DesSumaSemana3(1) = "Total Lunes"
            DesSumaSemana3(2) = "Total Martes"
            DesSumaSemana3(3) = "Total Miércoles"
            DesSumaSemana3(4) = "Total Jueves"
            DesSumaSemana3(5) = "Total Viernes"
            DesSumaSemana3(6) = "Total Sábado"
            DesSumaSemana3(0) = "Total Domingo"


            For Each Origen In Tabla.Select
                ' Linear search for the terminal; if none matches, Descripcion keeps its loaded
                ' value.
                For Each RwALMACEN In TblALMACEN.Rows
                    If CDec(RwALMACEN("Codigo")) = Origen.Terminal Then
                        Origen.Descripcion = RwALMACEN("Descripcion")
                        Exit For
                    End If
                Next

                ' Salon 0 is always shown as "BARRA" without looking it up in the salon table.
                If Origen.Salon = 0 Then
                    Origen.DescripcionSalon = "BARRA"
                Else
                    For Each RwSalon In tblSalon.Rows
                        If CDec(RwSalon("Codigo")) = Origen.Salon Then
                            Origen.DescripcionSalon = RwSalon("Descripcion")
                            Exit For
                        End If
                    Next
                End If

                'Evitar que se asigne a colision con DOMINGO
                Select Case Origen.Fecha.DayOfWeek
                    Case Is = DayOfWeek.Monday
                        Origen.DescripcionFecha = "Lunes"

                    Case Is = DayOfWeek.Tuesday
                        Origen.DescripcionFecha = "Martes"

                    Case Is = DayOfWeek.Wednesday
                        Origen.DescripcionFecha = "Miércoles"

                    Case Is = DayOfWeek.Thursday
                        Origen.DescripcionFecha = "Jueves"

                    Case Is = DayOfWeek.Friday
                        Origen.DescripcionFecha = "Viernes"

                    Case Is = DayOfWeek.Saturday
                        Origen.DescripcionFecha = "Sábado"

                End Select
                ' Sunday is set here, outside the Select Case, so every row ends with one of seven
                ' weekday names.
                If Origen.Fecha.DayOfWeek = DayOfWeek.Sunday Then
                    Origen.DescripcionFecha = "Domingo"
                End If


                'COJO DIA SEMANA DE LA FECHA
                TotalSemana(Origen.Fecha.DayOfWeek) += Origen.Total_Documento
                ' These weekday sums cover all terminals and salons together and feed only the
                ' global summary.
                NumComensalesSemana(Origen.Fecha.DayOfWeek) += Origen.Total_Comensales
                NumTicketsSemana(Origen.Fecha.DayOfWeek) += Origen.NumTic

            Next

            ' Commits the description changes so the rows are unmodified when the table is bound.
            Tabla.AcceptChanges()

            Dim Terminales() As Decimal = Nothing
            ' Collects distinct terminals in ascending order with the same sorted-scan pattern
            ' used for departments above.
            Dim cq0 As Integer = -1
            Dim cr0 As Decimal = -1

            For Each Origen In Tabla.Select("", "Terminal")
                If Origen.Terminal <> cr0 Then
                    cr0 = Origen.Terminal
                    cq0 = cq0 + 1
                    If cq0 = 0 Then
                        ReDim Terminales(0)
                    Else
                        ReDim Preserve Terminales(cq0)
                    End If
                    Terminales(cq0) = cr0
                End If
            Next

            Dim Salones() As Decimal = Nothing
            Dim cs0 As Integer = -1
            cr0 = -1
            ' Collects distinct salons the same way, using -1 as the starting marker.
            For Each Origen In Tabla.Select("", "Salon")
                If Origen.Salon <> cr0 Then
                    cr0 = Origen.Salon
                    cs0 = cs0 + 1
                    If cs0 = 0 Then
                        ReDim Salones(0)
                    Else
                        ReDim Preserve Salones(cs0)
                    End If
                    Salones(cs0) = cr0
                End If
            Next

            Dim cTextRwSalon As String = ""

            ' Every terminal is paired with every salon. A pair with no rows leaves all counts at
            ' zero and so adds no summary rows.
            For aux1 As Integer = 0 To cq0
                For aux2 As Integer = 0 To cs0
                    ' If the salon table has no matching code, cTextRwSalon stays empty because it
                    ' is reset after each pair.
                    For Each RwSalon In tblSalon.Rows
                        If CDec(RwSalon("Codigo")) = Salones(aux2) Then
                            cTextRwSalon = RwSalon("Descripcion")
                            Exit For
                        End If
                    Next


                    ' Adds up the pair's rows by weekday into the per-pair arrays.
                    For Each Origen In Tabla.Select("Terminal = " & Terminales(aux1) & " AND Salon = " & Salones(aux2))
                        'COJO DIA SEMANA DE LA FECHA
                        TotSumaSemana(Origen.Fecha.DayOfWeek) += Origen.Total_Documento
                        ComSumaSemana(Origen.Fecha.DayOfWeek) += Origen.Total_Comensales
                        TicSumaSemana(Origen.Fecha.DayOfWeek) += Origen.NumTic
                    Next

                    ' A weekday gets a row only if it has at least one ticket. Rows are added
                    ' Monday to Saturday and then Sunday, so Sunday comes last for each pair.
                    If TicSumaSemana(1) <> 0 Then
                        TablaResumenSalon.AddDtEspecial40Row(Terminales(aux1),
                                               zSQL.FechaMinima,
                                               ComSumaSemana(1),
                                               DesSumaSemana3(1),
                                               TicSumaSemana(1),
                                               TotSumaSemana(1),
                                               Salones(aux2),
                                               cTextRwSalon)
                    End If
                    If TicSumaSemana(2) <> 0 Then
                        TablaResumenSalon.AddDtEspecial40Row(Terminales(aux1),
                                               zSQL.FechaMinima,
                                               ComSumaSemana(2),
                                               DesSumaSemana3(2),
                                               TicSumaSemana(2),
                                               TotSumaSemana(2),
                                               Salones(aux2),
                                               cTextRwSalon)
                    End If

                    If TicSumaSemana(3) <> 0 Then
                        TablaResumenSalon.AddDtEspecial40Row(Terminales(aux1),
                                               zSQL.FechaMinima,
                                               ComSumaSemana(3),
                                               DesSumaSemana3(3),
                                               TicSumaSemana(3),
                                               TotSumaSemana(3),
                                               Salones(aux2),
                                               cTextRwSalon)
                    End If

                    If TicSumaSemana(4) <> 0 Then
                        TablaResumenSalon.AddDtEspecial40Row(Terminales(aux1),
                                               zSQL.FechaMinima,
                                               ComSumaSemana(4),
                                               DesSumaSemana3(4),
                                               TicSumaSemana(4),
                                               TotSumaSemana(4),
                                               Salones(aux2),
                                               cTextRwSalon)
                    End If

                    If TicSumaSemana(5) <> 0 Then
                        TablaResumenSalon.AddDtEspecial40Row(Terminales(aux1),
                                               zSQL.FechaMinima,
                                               ComSumaSemana(5),
                                               DesSumaSemana3(5),
                                               TicSumaSemana(5),
                                               TotSumaSemana(5),
                                               Salones(aux2),
                                               cTextRwSalon)
                    End If

                    If TicSumaSemana(6) <> 0 Then
                        TablaResumenSalon.AddDtEspecial40Row(Terminales(aux1),
                                               zSQL.FechaMinima,
                                               ComSumaSemana(6),
                                               DesSumaSemana3(6),
                                               TicSumaSemana(6),
                                               TotSumaSemana(6),
                                               Salones(aux2),
                                               cTextRwSalon)
                    End If

                    If TicSumaSemana(0) <> 0 Then
                        TablaResumenSalon.AddDtEspecial40Row(Terminales(aux1),
                                               zSQL.FechaMinima,
                                               ComSumaSemana(0),
                                               DesSumaSemana3(0),
                                               TicSumaSemana(0),
                                               TotSumaSemana(0),
                                               Salones(aux2),
                                               cTextRwSalon)
                    End If

                    ' Commits the new rows before the next pair is processed.
                    TablaResumenSalon.AcceptChanges()

                    cTextRwSalon = ""

                    ' Clears slots 0 to 7 so the next terminal and salon pair starts from zero.
                    For idx As Integer = 0 To 7
                        TotSumaSemana(idx) = 0
                        ComSumaSemana(idx) = 0
                        TicSumaSemana(idx) = 0
                    Next
                Next
            Next


            ' Global weekday rows use 1 to 6 for Monday to Saturday in the first column, with
            ' salon 0 and an empty salon name.
            If NumTicketsSemana(1) <> 0 Then
                TablaResumen.AddDtEspecial40Row(1, zSQL.FechaMinima, NumComensalesSemana(1), DesSumaSemana(1), NumTicketsSemana(1), TotalSemana(1), 0, "")
            End If

            If NumTicketsSemana(2) <> 0 Then
                TablaResumen.AddDtEspecial40Row(2, zSQL.FechaMinima, NumComensalesSemana(2), DesSumaSemana(2), NumTicketsSemana(2), TotalSemana(2), 0, "")
            End If

            If NumTicketsSemana(3) <> 0 Then
                TablaResumen.AddDtEspecial40Row(3, zSQL.FechaMinima, NumComensalesSemana(3), DesSumaSemana(3), NumTicketsSemana(3), TotalSemana(3), 0, "")
            End If

            If NumTicketsSemana(4) <> 0 Then
                TablaResumen.AddDtEspecial40Row(4, zSQL.FechaMinima, NumComensalesSemana(4), DesSumaSemana(4), NumTicketsSemana(4), TotalSemana(4), 0, "")
            End If

            If NumTicketsSemana(5) <> 0 Then
                TablaResumen.AddDtEspecial40Row(5, zSQL.FechaMinima, NumComensalesSemana(5), DesSumaSemana(5), NumTicketsSemana(5), TotalSemana(5), 0, "")
            End If

            If NumTicketsSemana(6) <> 0 Then
                TablaResumen.AddDtEspecial40Row(6, zSQL.FechaMinima, NumComensalesSemana(6), DesSumaSemana(6), NumTicketsSemana(6), TotalSemana(6), 0, "")
            End If

            ' Sunday's totals come from array slot 0 but are keyed 7, which keeps Sunday after
            ' Saturday in the global summary.
            If NumTicketsSemana(0) <> 0 Then
                TablaResumen.AddDtEspecial40Row(7, zSQL.FechaMinima, NumComensalesSemana(0), DesSumaSemana(0), NumTicketsSemana(0), TotalSemana(0), 0, "")
            End If

            TablaResumen.AcceptChanges()

            AsignarParametro("xTitulo", TituloListado, True)
            ' The detail rows bind to the main report, and the two summaries bind to the
            ' subreports named "nResumen" and "ResumenSalon".
            EnlazarListado(Tabla)
            EnlazarSublistado("nResumen", TablaResumen)
            EnlazarSublistado("ResumenSalon", TablaResumenSalon)
        End Sub

    End Class


#End Region


End Class
